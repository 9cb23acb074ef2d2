Namespace App.Forms
Friend NotInheritable Class LauncherForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The launcher stays hidden after the editor closes; nothing here shows it again.
        Me.Hide()
        Dim e1 As Global.Dialogs.MainForm
        e1 = New Global.Dialogs.MainForm
        e1.ShowInTaskbar = False
        e1.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        Dim e1 As MainForm
        e1 = New MainForm
        e1.ShowInTaskbar = False
        e1.ShowDialog()
    End Sub

    Private Sub LauncherForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub
End Class
Friend Class AutoHeightTextColumn
    Inherits System.Windows.Forms.DataGridTextBoxColumn

    Private WithEvents dg As System.Windows.Forms.DataGrid
    Private ha As HorizontalAlignment
    Private mc As Boolean = True

    'default string format
    Private sf As New System.Drawing.StringFormat

    ' All data rows
    Private AllRows As ArrayList

    ' Constructor
    Public Sub New()
        MyBase.New()

        ' left align
        ha = HorizontalAlignment.Left
        sf.Alignment = StringAlignment.Near

        ' always read only
        Me.ReadOnly = True
    End Sub

    Public Sub LoadItems()
        Dim mi As System.Reflection.MethodInfo

        ' Get the grid rows through reflection
        mi = dg.GetType().GetMethod("get_DataGridRows", System.Reflection.BindingFlags.IgnoreCase Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.FlattenHierarchy)
        Dim rows As Array = CType(mi.Invoke(dg, Nothing), Array)

        AllRows = New ArrayList
        Dim o As Object

        For Each o In rows
            ' Only items whose text ends with "DataGridRelationshipRow" are kept, so row indexes
            ' count those items alone.
            If o.ToString.EndsWith("DataGridRelationshipRow") Then
                AllRows.Add(o)
            End If
        Next
    End Sub


    ' override the Edit method
    Protected Overloads Overrides Sub Edit(ByVal _source As System.Windows.Forms.CurrencyManager, ByVal rowNum As Integer, ByVal _bounds As System.Drawing.Rectangle, ByVal _readOnly As Boolean, ByVal instantText As String, ByVal cellIsVisible As Boolean)
        MyBase.Edit(_source, rowNum, _bounds, _readOnly, instantText, cellIsVisible)

        ' set the textbox alignment
        Me.TextBox.TextAlign = Me.ha

        ' set whether multiline is allowed
        Me.TextBox.Multiline = Me.mc

        'editing the last row, reload the rows
        If rowNum = _source.Count - 1 Then
            Me.LoadItems()
        End If

    End Sub

    ' override the Paint method
    Protected Overloads Overrides Sub Paint(ByVal g As System.Drawing.Graphics, ByVal bounds As System.Drawing.Rectangle, ByVal source As System.Windows.Forms.CurrencyManager, ByVal rowNum As Integer, ByVal backBrush As System.Drawing.Brush, ByVal foreBrush As System.Drawing.Brush, ByVal alignToRight As Boolean)
        Static once As Boolean = False

        ' The grid is only reachable once the table style is attached, so it is captured and the
        ' rows are loaded on the first paint.
        If Not once Then
            Me.dg = Me.DataGridTableStyle.DataGrid
            Me.LoadItems()
        End If

        ' fill in background
        g.FillRectangle(backBrush, bounds)

        ' set cell value
        Dim sCell As String = Me.GetColumnValueAtRow(source, rowNum).ToString()

        ' make rectangle slightly smaller
        Dim r As New RectangleF(bounds.X, bounds.Y, bounds.Width, bounds.Height)
        r.Inflate(0, -1)

        ' get new row height
        Dim newHeight As Integer
        Dim sz As SizeF
        ' Passing the column width makes long text wrap, so the measured height covers every
        ' wrapped line.
        sz = g.MeasureString(sCell, Me.TextBox.Font, Me.Width, Me.sf)
        ' The 15 pixels add padding; for example, a measured height of 30.4 gives CInt(45.4) = 45.
        newHeight = CInt(sz.Height + 15)

        ' set row height
        If Me.mc Then
            ' do it with reflection
            ' ugly code but how else do you expose a
            ' otherwise protected property?
            Try
                Dim p As System.Reflection.PropertyInfo
                p = Me.AllRows(rowNum).GetType.GetProperty("Height")
                ' AllRows(rowNum) must line up with the grid's row numbers; a row added after the
                ' last LoadItems has no entry here, so the failure falls to the Catch.
                Dim currentHeight As Integer = CInt(p.GetValue(Me.AllRows(rowNum), Nothing))

                'only resize if new height is larger
                If newHeight > currentHeight Then
                    p.SetValue(Me.AllRows(rowNum), newHeight, Nothing)
                    'force the grid to redraw
                    Dim foo As Size = Me.dg.Size
                    ' Changing the size by one pixel and back makes the grid lay out again with
                    ' the new row height.
                    Me.dg.Size = New Size(foo.Width - 1, foo.Height - 1)
                    Me.dg.Size = foo

                End If
            Catch ex As Exception
                ' Reloading lets the next paint of this row find it; this paint keeps the current
                ' height.
                Me.LoadItems()
            End Try
        End If

        ' draw string
        g.DrawString(sCell, MyBase.TextBox.Font, foreBrush, r, Me.sf)
        once = True
    End Sub

End Class
End Namespace
