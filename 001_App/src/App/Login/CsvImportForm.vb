Imports System.data.odbc
Imports Chilkat
Imports App.Forms2
Imports App.Lookup

Namespace App.Login
''' <summary>
''' Dialog that imports the CSV chosen in MainForm.FileOpenDialog. It writes a text-driver schema
''' file beside it, fills MainForm's mapping boxes and loads the rows into MainForm.ResultGrid. The
''' work runs later from LoadTimer, not from the button click.
''' </summary>
Public NotInheritable Class CsvImportForm
    ''' <summary>
    ''' Shared, so it outlives this dialog instance. It is set only when the grid load succeeds;
    ''' after a failed import it keeps whatever table an earlier import left.
    ''' </summary>
    Public Shared LoadedTable As DataTable

    ''' <summary>
    ''' Each of the 164 boxes first gets one standard field name, then every CSV column name. The
    ''' standard name must be added first so it sits at index 0, which get_userfields selects. Items
    ''' are only appended here, never cleared, so each call adds another full set.
    ''' </summary>
    Private Sub populate_database()
        ' The ten names repeat in the listed order, not in numeric box order. ChoiceBox020 and
        ' ChoiceBox021 come after ChoiceBox145, so they get Address2 and City.
        App.Forms2.MainForm.ChoiceBox001.Items.Add("Last_Name")
        ' Items.Add appends to the end of each box's list. On a first run the box is empty, so
        ' this name lands at index 0. On a repeat run it lands after the earlier run's items, and
        ' index 0 still holds the name added by the first run.
        App.Forms2.MainForm.ChoiceBox002.Items.Add("First_Name")
        ' Each box gets exactly one of the ten names. The name is picked by the statement's
        ' position in the ten-name cycle, not by the box number. Reordering or inserting a
        ' statement here shifts the name of every box after it.
        App.Forms2.MainForm.ChoiceBox003.Items.Add("Address1")
        App.Forms2.MainForm.ChoiceBox004.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox005.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox006.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox007.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox008.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox009.Items.Add("Work_Phone")
        App.Forms2.MainForm.ChoiceBox010.Items.Add("Email_Address1")
        ' The eleventh statement starts the cycle again at Last_Name. ChoiceBox001 to ChoiceBox019
        ' and ChoiceBox146 to ChoiceBox164 follow the rule (n - 1) mod 10, used as an index into
        ' Last_Name, First_Name, Address1, Address2, City, State, Zip, Home_Phone, Work_Phone,
        ' Email_Address1. Example: ChoiceBox015 gives 14 mod 10 = 4, which is City.
        App.Forms2.MainForm.ChoiceBox011.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox012.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox013.Items.Add("Address1")
        App.Forms2.MainForm.ChoiceBox014.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox015.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox016.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox017.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox018.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox019.Items.Add("Work_Phone")
        ' ChoiceBox022 is the twentieth statement, so it takes the tenth name. From here through
        ' ChoiceBox145, each box number is two ahead of its position, which gives the rule (n - 3)
        ' mod 10. Example: ChoiceBox100 gives 97 mod 10 = 7, which is Home_Phone, as set below.
        App.Forms2.MainForm.ChoiceBox022.Items.Add("Email_Address1")
        App.Forms2.MainForm.ChoiceBox023.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox024.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox025.Items.Add("Address1")
        App.Forms2.MainForm.ChoiceBox026.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox027.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox028.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox029.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox030.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox031.Items.Add("Work_Phone")
        App.Forms2.MainForm.ChoiceBox032.Items.Add("Email_Address1")
        App.Forms2.MainForm.ChoiceBox033.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox034.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox035.Items.Add("Address1")
        App.Forms2.MainForm.ChoiceBox036.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox037.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox038.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox039.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox040.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox041.Items.Add("Work_Phone")
        App.Forms2.MainForm.ChoiceBox042.Items.Add("Email_Address1")
        App.Forms2.MainForm.ChoiceBox043.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox044.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox045.Items.Add("Address1")
        App.Forms2.MainForm.ChoiceBox046.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox047.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox048.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox049.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox050.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox051.Items.Add("Work_Phone")
        App.Forms2.MainForm.ChoiceBox052.Items.Add("Email_Address1")
        App.Forms2.MainForm.ChoiceBox053.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox054.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox055.Items.Add("Address1")
        App.Forms2.MainForm.ChoiceBox056.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox057.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox058.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox059.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox060.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox061.Items.Add("Work_Phone")
        App.Forms2.MainForm.ChoiceBox062.Items.Add("Email_Address1")
        App.Forms2.MainForm.ChoiceBox063.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox064.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox065.Items.Add("Address1")
        App.Forms2.MainForm.ChoiceBox066.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox067.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox068.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox069.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox070.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox071.Items.Add("Work_Phone")
        App.Forms2.MainForm.ChoiceBox072.Items.Add("Email_Address1")
        App.Forms2.MainForm.ChoiceBox073.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox074.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox075.Items.Add("Address1")
        App.Forms2.MainForm.ChoiceBox076.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox077.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox078.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox079.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox080.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox081.Items.Add("Work_Phone")
        App.Forms2.MainForm.ChoiceBox082.Items.Add("Email_Address1")
        App.Forms2.MainForm.ChoiceBox083.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox084.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox085.Items.Add("Address1")
        App.Forms2.MainForm.ChoiceBox086.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox087.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox088.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox089.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox090.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox091.Items.Add("Work_Phone")
        App.Forms2.MainForm.ChoiceBox092.Items.Add("Email_Address1")
        App.Forms2.MainForm.ChoiceBox093.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox094.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox095.Items.Add("Address1")
        App.Forms2.MainForm.ChoiceBox096.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox097.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox098.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox099.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox100.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox101.Items.Add("Work_Phone")
        App.Forms2.MainForm.ChoiceBox102.Items.Add("Email_Address1")
        App.Forms2.MainForm.ChoiceBox103.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox104.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox105.Items.Add("Address1")
        App.Forms2.MainForm.ChoiceBox106.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox107.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox108.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox109.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox110.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox111.Items.Add("Work_Phone")
        App.Forms2.MainForm.ChoiceBox112.Items.Add("Email_Address1")
        App.Forms2.MainForm.ChoiceBox113.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox114.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox115.Items.Add("Address1")
        App.Forms2.MainForm.ChoiceBox116.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox117.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox118.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox119.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox120.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox121.Items.Add("Work_Phone")
        App.Forms2.MainForm.ChoiceBox122.Items.Add("Email_Address1")
        App.Forms2.MainForm.ChoiceBox123.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox124.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox125.Items.Add("Address1")
        App.Forms2.MainForm.ChoiceBox126.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox127.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox128.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox129.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox130.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox131.Items.Add("Work_Phone")
        App.Forms2.MainForm.ChoiceBox132.Items.Add("Email_Address1")
        App.Forms2.MainForm.ChoiceBox133.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox134.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox135.Items.Add("Address1")
        App.Forms2.MainForm.ChoiceBox136.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox137.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox138.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox139.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox140.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox141.Items.Add("Work_Phone")
        App.Forms2.MainForm.ChoiceBox142.Items.Add("Email_Address1")
        App.Forms2.MainForm.ChoiceBox143.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox144.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox145.Items.Add("Address1")
        ' ChoiceBox020 and ChoiceBox021 take the 144th and 145th positions in the cycle.
        ' ChoiceBox146 therefore falls on position 146, and from there each box's position equals
        ' its own number again.
        App.Forms2.MainForm.ChoiceBox020.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox021.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox146.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox147.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox148.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox149.Items.Add("Work_Phone")
        App.Forms2.MainForm.ChoiceBox150.Items.Add("Email_Address1")
        App.Forms2.MainForm.ChoiceBox151.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox152.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox153.Items.Add("Address1")
        App.Forms2.MainForm.ChoiceBox154.Items.Add("Address2")
        App.Forms2.MainForm.ChoiceBox155.Items.Add("City")
        App.Forms2.MainForm.ChoiceBox156.Items.Add("State")
        App.Forms2.MainForm.ChoiceBox157.Items.Add("Zip")
        App.Forms2.MainForm.ChoiceBox158.Items.Add("Home_Phone")
        App.Forms2.MainForm.ChoiceBox159.Items.Add("Work_Phone")
        App.Forms2.MainForm.ChoiceBox160.Items.Add("Email_Address1")
        App.Forms2.MainForm.ChoiceBox161.Items.Add("Last_Name")
        App.Forms2.MainForm.ChoiceBox162.Items.Add("First_Name")
        App.Forms2.MainForm.ChoiceBox163.Items.Add("Address1")
        ' The 164 boxes make sixteen full rounds of ten plus four more. So Last_Name, First_Name,
        ' Address1 and Address2 each appear in 17 boxes, and the other six names each appear in 16
        ' boxes.
        App.Forms2.MainForm.ChoiceBox164.Items.Add("Address2")

        ' HasColumnNames makes the first row the source of GetColumnName, not a data row.
        Dim csv As New Csv()
        ' Set before LoadFile because this setting decides how the first row is read during the
        ' load.
        csv.HasColumnNames = True
        ' On failure the boxes already hold their standard names, so get_userfields can still
        ' select index 0. No schema is written in that case.
        Dim success As Boolean = csv.LoadFile(App.Forms2.MainForm.FileOpenDialog.FileName)
        ' A load failure leaves the schema file on disk untouched. Whatever schema an earlier
        ' import wrote beside this CSV stays in place, and get_userfields still runs its query
        ' with it.
        If Not success Then
            ' LastErrorText is Chilkat's text log of the failed call, and it is shown as is.
            MsgBox(csv.LastErrorText)
            ' Dispose is called on the load-failure exit, on the delete-failure exit and at the
            ' normal end of the method.
            csv.Dispose()
            Exit Sub
        End If

        ' GetDirectoryName drops the file name and returns the folder with no trailing separator.
        ' For C:\Data\people.csv it gives C:\Data. The lookup string appended next is joined to it
        ' directly, and this code adds no separator.
        Dim folder As String = System.IO.Path.GetDirectoryName(App.Forms2.MainForm.FileOpenDialog.FileName)
        ' GetFileName keeps the extension, so for C:\Data\people.csv it gives people.csv. This
        ' value goes into the schema's first line, and get_userfields computes the same value
        ' again to use as the table name.
        Dim csvFile As String = System.IO.Path.GetFileName(App.Forms2.MainForm.FileOpenDialog.FileName)
        ' The schema file lives in the CSV's own folder, because the ODBC text driver reads that
        ' folder as DBQ in LoadTableFromFolder.
        Dim schemaPath As String = folder + LookupTables4.GetString(393197064)
        ' Checked first because Kill raises an error when no file matches the path. Without the
        ' check, the first import into a folder would fail here.
        Dim schemaExists As Boolean = System.IO.File.Exists(schemaPath)
        ' A failed delete aborts before any schema line is written. get_userfields still goes on
        ' to load the table.
        If schemaExists Then
            Try
                ' Kill deletes the file. Any error it raises, such as one from a file that is in
                ' use, lands in the handler below.
                Kill(schemaPath)
            Catch ex As Exception
                ' Only the message is shown here, not the exception type or the stack, unlike the
                ' handler in LoadTableFromFolder.
                MsgBox(ex.Message.ToString)
                csv.Dispose()
                ' Returning here, before the StreamWriter is created, means no partial schema is
                ' written. The old schema also remains, because the delete failed.
                Exit Sub
            End Try
        End If

        ' The first line wraps the CSV file name, so the entry applies to the file being imported.
        Dim sectionLine As String = StringTable.GetString(393196776) + csvFile + Lexicon.GetString(393196751)
        ' These three lines are fixed text read from lookup tables. Of the four opening lines,
        ' only the section line depends on the imported file.
        Dim formatLine As String = LookupTables.GetString(393196757)
        Dim headerLine As String = LookupTables7.GetString(393196799)
        ' StreamWriter(path) overwrites an existing file rather than appending to it.
        Dim writer As New System.IO.StreamWriter(folder + LookupTables3.GetString(393196645))
        ' The four opening lines are written before the loop, so every column line follows them in
        ' the file.
        writer.WriteLine(sectionLine)
        writer.WriteLine(formatLine)
        writer.WriteLine(headerLine)

        ' colNumber counts every column, skipped ones included, so each number matches the
        ' column's position in the file. Example: columns A, "Not Completed", B produce schema
        ' lines numbered 1 and 3.
        Dim colNumber As Integer = 1
        ' With zero columns the loop does not run. The schema then holds only the three header
        ' lines and the boxes hold only their standard names.
        For colIndex As Long = 0 To csv.NumColumns - 1
            ' colIndex is 0-based for Chilkat, while colNumber is 1-based for the schema. CInt
            ' narrows the Long loop variable to an Integer index.
            Dim colName As String = csv.GetColumnName(CInt(colIndex))
            ' The column name is inserted exactly as read from the header row.
            Dim colLine As String = LookupTables5.GetString(393196673) + CStr(colNumber) + LookupTables3.GetString(393196796) + colName.ToString() + StringTable.GetString(393196783)
            ' A column named "Not Completed" is left out of the schema but is still offered in
            ' every box below.
            If colName.ToString() <> "Not Completed" Then
                ' A header repeated in two columns yields two schema lines and two identical items
                ' in every box. Duplicates are not merged anywhere in this method.
                writer.WriteLine(colLine)
            End If
            ' Each box receives the column names in file order after its standard name. On a first
            ' run with columns ID, Name and Email, every box holds its standard name at index 0,
            ' then ID at 1, Name at 2 and Email at 3.
            App.Forms2.MainForm.ChoiceBox001.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox002.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox003.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox004.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox005.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox006.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox007.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox008.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox009.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox010.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox011.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox012.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox013.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox014.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox015.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox016.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox017.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox018.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox019.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox022.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox023.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox024.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox025.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox026.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox027.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox028.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox029.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox030.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox031.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox032.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox033.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox034.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox035.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox036.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox037.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox038.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox039.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox040.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox041.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox042.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox043.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox044.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox045.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox046.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox047.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox048.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox049.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox050.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox051.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox052.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox053.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox054.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox055.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox056.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox057.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox058.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox059.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox060.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox061.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox062.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox063.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox064.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox065.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox066.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox067.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox068.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox069.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox070.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox071.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox072.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox073.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox074.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox075.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox076.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox077.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox078.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox079.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox080.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox081.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox082.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox083.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox084.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox085.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox086.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox087.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox088.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox089.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox090.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox091.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox092.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox093.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox094.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox095.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox096.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox097.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox098.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox099.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox100.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox101.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox102.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox103.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox104.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox105.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox106.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox107.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox108.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox109.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox110.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox111.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox112.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox113.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox114.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox115.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox116.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox117.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox118.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox119.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox120.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox121.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox122.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox123.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox124.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox125.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox126.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox127.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox128.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox129.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox130.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox131.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox132.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox133.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox134.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox135.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox136.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox137.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox138.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox139.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox140.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox141.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox142.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox143.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox144.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox145.Items.Add(colName.ToString())
            ' Where ChoiceBox020 and ChoiceBox021 sit in this list has no effect on what they
            ' hold, because every box gets the same item for a given column. Their position only
            ' mirrors the order of the standard-name list above.
            App.Forms2.MainForm.ChoiceBox020.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox021.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox146.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox147.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox148.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox149.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox150.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox151.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox152.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox153.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox154.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox155.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox156.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox157.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox158.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox159.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox160.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox161.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox162.Items.Add(colName.ToString())
            App.Forms2.MainForm.ChoiceBox163.Items.Add(colName.ToString())
            ' After this statement, every box has grown by one item for this column. On a first
            ' run, each box ends the loop with 1 + NumColumns items.
            App.Forms2.MainForm.ChoiceBox164.Items.Add(colName.ToString())
            colNumber = colNumber + 1
        Next
        ' Closing flushes the schema to disk. This has to happen before LoadTableFromFolder asks
        ' the text driver to read the folder.
        writer.Close()
        ' The Chilkat object is released only after every column name has been read. It is not
        ' needed afterwards, because get_userfields reads the rows through ODBC rather than
        ' through this object.
        csv.Dispose()
    End Sub

    ''' <summary>
    ''' Runs from LoadTimer_Tick after the dialog is hidden. It continues after populate_database
    ''' returns, whether or not the schema was written.
    ''' </summary>
    Private Sub get_userfields()
        ' This call must come first because the SelectedIndex assignments below rely on the items
        ' it adds. Setting SelectedIndex to 0 on a box with no items raises an out-of-range error.
        populate_database()
        ' Index 0 is the standard field name added first in populate_database. Every box has at
        ' least that item, so this never selects past the end of an empty list.
        App.Forms2.MainForm.ChoiceBox001.SelectedIndex = 0
        ' Each box is set on its own, so the order of these assignments does not change the
        ' result. Each assignment makes that item the box's current choice.
        App.Forms2.MainForm.ChoiceBox002.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox003.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox004.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox005.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox006.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox007.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox008.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox009.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox010.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox011.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox012.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox013.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox014.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox015.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox016.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox017.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox018.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox019.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox022.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox023.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox024.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox025.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox026.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox027.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox028.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox029.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox030.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox031.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox032.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox033.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox034.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox035.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox036.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox037.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox038.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox039.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox040.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox041.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox042.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox043.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox044.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox045.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox046.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox047.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox048.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox049.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox050.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox051.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox052.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox053.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox054.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox055.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox056.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox057.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox058.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox059.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox060.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox061.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox062.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox063.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox064.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox065.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox066.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox067.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox068.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox069.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox070.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox071.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox072.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox073.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox074.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox075.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox076.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox077.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox078.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox079.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox080.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox081.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox082.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox083.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox084.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox085.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox086.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox087.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox088.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox089.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox090.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox091.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox092.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox093.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox094.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox095.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox096.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox097.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox098.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox099.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox100.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox101.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox102.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox103.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox104.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox105.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox106.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox107.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox108.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox109.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox110.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox111.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox112.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox113.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox114.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox115.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox116.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox117.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox118.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox119.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox120.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox121.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox122.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox123.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox124.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox125.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox126.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox127.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox128.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox129.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox130.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox131.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox132.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox133.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox134.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox135.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox136.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox137.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox138.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox139.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox140.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox141.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox142.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox143.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox144.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox145.SelectedIndex = 0
        ' ChoiceBox020 and ChoiceBox021 sit here in the same spot as in both lists in
        ' populate_database. This keeps the three lists easy to compare box by box.
        App.Forms2.MainForm.ChoiceBox020.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox021.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox146.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox147.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox148.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox149.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox150.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox151.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox152.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox153.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox154.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox155.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox156.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox157.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox158.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox159.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox160.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox161.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox162.SelectedIndex = 0
        App.Forms2.MainForm.ChoiceBox163.SelectedIndex = 0
        ' After this assignment, every one of the 164 boxes has its standard name chosen. Any CSV
        ' column has to be picked in a box by hand.
        App.Forms2.MainForm.ChoiceBox164.SelectedIndex = 0

        ' The text driver takes the folder as the data source and the file name as the table.
        Dim FullPath As String = System.IO.Path.GetDirectoryName(App.Forms2.MainForm.FileOpenDialog.FileName)
        ' populate_database and this method each read FileOpenDialog.FileName on their own. Its
        ' value must therefore stay the same from the start of populate_database to here, so that
        ' the schema written and the table queried refer to the same file.
        Dim FileName As String = System.IO.Path.GetFileName(App.Forms2.MainForm.FileOpenDialog.FileName)
        Dim data_table As DataTable
        ' LoadTableFromFolder shows query errors itself and then passes them on. This handler
        ' also sees other errors, such as building the connection or binding the grid.
        Try
            ' When this call fails inside its query, the user sees two message boxes in turn:
            ' first the full exception from LoadTableFromFolder, then the message below.
            data_table = LoadTableFromFolder(FullPath, FileName)
            ' Setting DataSource replaces whatever the grid showed before with this table's
            ' columns and rows.
            App.Forms2.MainForm.ResultGrid.DataSource = data_table
        Catch
            MessageBox.Show("Error importing database because your file is open! Please save and close your csv file and try again.")
            ' On this path LoadedTable, the wait cursor, the status text and the Reset/Continue
            ' buttons are all left as they were.
            Exit Sub
        End Try
        ' Assigned only after the table is bound to the grid.
        LoadedTable = data_table
        ' Reset and Continue are shown only on the success path.
        App.Forms2.MainForm.ResetButton.Visible = True
        ' The wait cursor set in StartButton_Click is restored only here.
        Me.Cursor = Cursors.Default
        App.Forms2.MainForm.StatusLabel.Text = "The database has been synchronized with the server, however, if the program continues to lock, please exit and run the program again."
        ' This undoes the LightSteelBlue set in StartButton_Click, so that colour marks only the
        ' time between the click and a successful load.
        App.Forms2.MainForm.StatusLabel.BackColor = Color.Transparent
        ' Made visible after LoadedTable is assigned, so by the time Continue can be clicked,
        ' LoadedTable already holds this import's table.
        App.Forms2.MainForm.ContinueButton.Visible = True
    End Sub

    ''' <summary>
    ''' Reads one CSV file through the ODBC text driver, which applies the schema file in the same
    ''' folder. Query errors are shown in a message box and then passed on to the caller.
    ''' </summary>
    Public Function LoadTableFromFolder(ByVal FullPath As String, ByVal fName As String) As DataTable

        ' The table starts with no columns. Fill creates them from the result set and adds one row
        ' per returned record.
        Dim data_source As New DataTable

        ' These are plain copies of the parameters. The folder becomes DBQ in the connection
        ' string, and the file name becomes the table name in the query.
        Dim mypath As String = FullPath
        Dim my_file As String = fName

        ' The folder is wrapped in double quotes (doubled inside the VB literal) so paths with
        ' spaces stay one DBQ value. Extensions limits which files the driver treats as tables.
        Dim ConnectionString As String = "Driver={Microsoft Text Driver (*.txt; *.csv)}; DBQ=""" + mypath + """; Extensions=asc,csv,tab,txt; Persist Security Info=False;"
        ' The connection is never opened here. Fill opens and closes a closed connection by
        ' itself.
        Dim conn As New OdbcConnection(ConnectionString)

        ' The Try covers both building the adapter and filling the table. A missing file or a
        ' missing ID column therefore reaches the same handler.
        Try
            ' The file name goes in brackets with any ] doubled so it stays one identifier. For
            ' example, a]b.csv becomes [a]]b.csv]. WHERE ID = ID needs a column named ID and keeps
            ' only rows where ID is not null, because comparing NULL with itself is not true.
            Dim oBehindOdbc As New OdbcDataAdapter("Select * From " + "[" + my_file.Replace("]", "]]") + "]" + " WHERE ID =ID", conn)
            ' Fill finds the connection closed, so it opens it, runs the query, reads every row
            ' into data_source and closes it again. The row count that Fill returns is not used.
            oBehindOdbc.Fill(data_source)
        Catch ex As Exception
            ' ex.ToString shows the full exception text, not only the message.
            MsgBox(ex.ToString)
            ' Throw with no operand rethrows the same exception with its original stack trace. It
            ' runs once the message box has been dismissed, so the handler in get_userfields runs
            ' next.
            Throw
        End Try
        ' Reached only when the query succeeded, so an empty table means no matching rows.
        Return data_source
    End Function

    ''' <summary>
    ''' Nothing is prepared when the dialog loads. All the state the import uses lives on MainForm
    ''' or in LoadedTable, and the work starts only from StartButton.
    ''' </summary>
    Private Sub CsvImportForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Hides the dialog without running the import. The status text is set to "Not Completed", and
    ''' MainForm.StartButton is left enabled.
    ''' </summary>
    Private Sub CancelButton_Click() Handles CancelButton.Click
        ' Hide keeps this form object and its timer alive, so the same instance can be shown again
        ' later. LoadTimer is not started on this path.
        Me.Hide()
        ' This handler is the only place in this class that writes this status text. A later
        ' successful import replaces it with the synchronized message.
        App.Forms2.MainForm.StatusLabel.Text = "Not Completed"
        ' Transparent here matches the success path in get_userfields, so both ways out of the
        ' dialog leave the status label without the busy colour.
        App.Forms2.MainForm.StatusLabel.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Stopping first keeps this to one run per start. get_userfields shows message boxes, and they
    ''' pump messages, so a running 300 ms timer could tick again and start a second import.
    ''' </summary>
    Private Sub LoadTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadTimer.Tick
        Me.LoadTimer.Stop()
        ' get_userfields is called directly on the tick. The whole import, including every message
        ' box it shows, runs inside this handler before the handler returns.
        Me.get_userfields()
    End Sub

    ''' <summary>
    ''' Hides the dialog and leaves the import to LoadTimer. The work then begins on a later tick,
    ''' after pending messages such as repaints have been handled, rather than inside this click.
    ''' </summary>
    Private Sub StartButton_Click() Handles StartButton.Click
        ' The wait cursor is set on this form before the form is hidden, and get_userfields sets
        ' Default back on the same form.
        Me.Cursor = Cursors.WaitCursor
        ' The busy colour goes on before the dialog hides, so MainForm shows it while waiting for
        ' the first tick. Only the success path in get_userfields clears it.
        App.Forms2.MainForm.StatusLabel.BackColor = Color.LightSteelBlue
        ' Hiding rather than closing keeps this instance alive for the tick, together with
        ' LoadTimer and the handler that calls get_userfields.
        Me.Hide()
        ' Disabled so a second import cannot begin while this one is pending. Nothing shown here
        ' enables it again.
        App.Forms2.MainForm.StartButton.Enabled = False
        ' The timer is started last, so every setup step above has already run before the first
        ' tick can arrive. Only this handler starts LoadTimer in this class, so each click leads
        ' to at most one import.
        Me.LoadTimer.Start()
    End Sub

End Class
End Namespace
