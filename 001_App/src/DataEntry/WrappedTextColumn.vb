Namespace DataEntry

''' <summary>
''' Grid text column that wraps long text and makes each row tall enough to show it.
''' </summary>
Public NotInheritable Class WrappedTextColumn
    Inherits System.Windows.Forms.DataGridTextBoxColumn

    Private WithEvents dg As System.Windows.Forms.DataGrid
    Dim textAlignment As System.Windows.Forms.HorizontalAlignment
    Dim textFormat As New System.Drawing.StringFormat
    Dim bMultilinea As Boolean = True

    Public Sub New()
        MyBase.new()
        'On default the column is left aligned
        textAlignment = HorizontalAlignment.Left
        textFormat.Alignment = StringAlignment.Near
        'TextBox Bound Column is ReadOnly by default, so you need to change it
        'so that edits will be committed to the data source
        MyBase.ReadOnly = False
    End Sub

    ''' <summary>
    ''' Uses reflection to call a non-public grid member named by s1201. It keeps only the items
    ''' whose ToString ends with s1763. Paint reads this list by row number.
    ''' </summary>
    Public Sub LoadItems()
        'We are going to create an instance of the class that holds the private method we want to execute
        Dim gridType As Type = dg.GetType()
        'We now get the MethodInfo object that represents the private method
        Dim method As System.Reflection.MethodInfo = gridType.GetMethod(s1201, System.Reflection.BindingFlags.IgnoreCase Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.FlattenHierarchy)
        Dim gridTableStylesArray As Array = CType(method.Invoke(dg, Nothing), Array)

        gridTableStyles = New ArrayList
        Dim ob As Object
        For Each ob In gridTableStylesArray
            If ob.ToString.EndsWith(s1763) Then
                gridTableStyles.Add(ob)
            End If
        Next
    End Sub
    Dim gridTableStyles As ArrayList

    'We will use this method to initiate editing in a cell.
    Protected Overrides Sub Edit(ByVal Source As System.Windows.Forms.CurrencyManager, ByVal RowNum As Integer, ByVal Bounds As System.Drawing.Rectangle, ByVal [ReadOnly] As Boolean, ByVal InstantText As String, ByVal CellIsVisible As Boolean)

        MyBase.Edit(Source, RowNum, Bounds, [ReadOnly], InstantText, CellIsVisible)

        'What we do here is make sure our TextBox has the style that we want.
        MyBase.TextBox.TextAlign = textAlignment

        MyBase.TextBox.Multiline = bMultilinea

        ' Editing the last row reloads the list, so a newly added row gets an entry before Paint
        ' indexes it.
        If RowNum = Source.Count - 1 Then

            LoadItems()

        End If
    End Sub

    Protected Overrides Sub Paint(ByVal Source As System.Drawing.Graphics, ByVal Bounds As System.Drawing.Rectangle, ByVal Sources As System.Windows.Forms.CurrencyManager, ByVal RowNum As Integer, ByVal BackColor As System.Drawing.Brush, ByVal ForeColor As System.Drawing.Brush, ByVal Width As Boolean)

        ' Per instance, the first Paint binds the grid from the table style and builds the row
        ' list.
        Static IsInitialized As Boolean = False

        If Not IsInitialized Then

            dg = DataGridTableStyle.DataGrid

            LoadItems()

        End If

        Dim str As String
        'Fill the background
        Source.FillRectangle(BackColor, Bounds)

        'Collect the value to present
        str = GetColumnValueAtRow(Sources, RowNum).ToString

        'Take actual Width of the cell
        Dim Rect As New System.Drawing.RectangleF(Bounds.X, Bounds.Y, Bounds.Width, Bounds.Height)
        'do some exstraindentations no to jump on the lines in-between.
        Rect.Inflate(0, -1)

        'get height of all the text needed to display
        Dim stringSize As System.Drawing.SizeF = Source.MeasureString(str, Me.TextBox.Font, Me.Width, textFormat)
        ' 15 pixels of padding go on top of the measured text height. For example, text measuring
        ' 26.4 gives a row height of 41.
        Dim newheight As Int32 = CInt(stringSize.Height + 15)

        If bMultilinea = True Then
            Try

                'Get the rowHeight
                Dim inet As System.Reflection.PropertyInfo = gridTableStyles.Item(RowNum).GetType().GetProperty(s519)
                Dim actualheight As Int32 = CInt(inet.GetValue(gridTableStyles.Item(RowNum), Nothing))

                ' Rows only ever grow here. A row that is taller than its text is left as it is.
                If newheight > actualheight Then
                    inet.SetValue(gridTableStyles.Item(RowNum), newheight, Nothing)
                    ' Shrinking the grid by one pixel and restoring it forces a relayout, so the
                    ' new row height shows.
                    Dim size As System.Drawing.Size = Me.dg.Size
                    Me.dg.Size = New System.Drawing.Size(size.Width - 1, size.Height - 1)
                    Me.dg.Size = size
                End If
            Catch
                ' If the row lookup fails, for example because RowNum is past the end of the list,
                ' the list is rebuilt. The height is corrected on a later paint.
                LoadItems()
            End Try

        End If
        'Now draw the string
        Source.DrawString(str, TextBox.Font, ForeColor, Rect, textFormat)

        IsInitialized = True

    End Sub




End Class
End Namespace
