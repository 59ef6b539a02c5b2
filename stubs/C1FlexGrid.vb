' Stand-in for C1.Win.C1FlexGrid, a library that no registry serves. It holds only the members that
' the program calls: a cell store with rows and columns that it paints, prints, turns into images
' and saves as an .xls file (through NPOI).
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.Linq
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.Util

Namespace C1.Win.C1FlexGrid

    Public Enum AllowMergingEnum
        None
        Free
    End Enum

    Public Enum TextAlignEnum
        CenterCenter = 1
    End Enum

    <Flags()> Public Enum FileFlags
        SaveMergedRanges = 1
    End Enum

    <Flags()> Public Enum PrintGridFlags
        ShowPreviewDialog = 1
    End Enum

    Public Class Row
        Private ReadOnly _owner As RowCollection
        Private _height As Integer = -1
        Friend ReadOnly Cells As New Dictionary(Of Integer, Object)

        Friend Sub New(owner As RowCollection)
            _owner = owner
        End Sub

        ''' <summary>0 hides the row; a row never set has the collection's DefaultSize.</summary>
        Public Property Height As Integer
            Get
                Return If(_height < 0, _owner.DefaultSize, _height)
            End Get
            Set(value As Integer)
                _height = value
                _owner.Grid.Changed()
            End Set
        End Property

        Public Property UserData As Object
        Public Property AllowMerging As Boolean
        Public Property TextAlign As TextAlignEnum
    End Class

    Public Class Column
        Private ReadOnly _grid As C1FlexGrid
        Private _width As Integer = 90
        Private _format As String = ""

        Friend Sub New(grid As C1FlexGrid)
            _grid = grid
        End Sub

        ''' <summary>0 hides the column.</summary>
        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                _grid.Changed()
            End Set
        End Property

        ''' <summary>A .NET number format applied to the column's numeric cells.</summary>
        Public Property Format As String
            Get
                Return _format
            End Get
            Set(value As String)
                _format = If(value, "")
                _grid.Changed()
            End Set
        End Property

        Public Property UserData As Object
    End Class

    Public Class RowCollection
        Friend ReadOnly Grid As C1FlexGrid
        Friend ReadOnly Items As New List(Of Row)
        Private _defaultSize As Integer = 18

        Friend Sub New(grid As C1FlexGrid)
            Me.Grid = grid
        End Sub

        Public Property Fixed As Integer

        Public Property DefaultSize As Integer
            Get
                Return _defaultSize
            End Get
            Set(value As Integer)
                _defaultSize = value
                Grid.Changed()
            End Set
        End Property

        Public Property Count As Integer
            Get
                Return Items.Count
            End Get
            Set(value As Integer)
                While Items.Count < value
                    Items.Add(New Row(Me))
                End While
                If Items.Count > value Then Items.RemoveRange(value, Items.Count - value)
                Grid.Changed()
            End Set
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Row
            Get
                Return Items(index)
            End Get
        End Property
    End Class

    Public Class ColumnCollection
        Private ReadOnly _grid As C1FlexGrid
        Private ReadOnly _items As New List(Of Column)

        Friend Sub New(grid As C1FlexGrid)
            _grid = grid
        End Sub

        Public Property Fixed As Integer

        Public Property Count As Integer
            Get
                Return _items.Count
            End Get
            Set(value As Integer)
                While _items.Count < value
                    _items.Add(New Column(_grid))
                End While
                If _items.Count > value Then
                    _items.RemoveRange(value, _items.Count - value)
                    For Each r In _grid.Rows.Items
                        For Each c In New List(Of Integer)(r.Cells.Keys)
                            If c >= value Then r.Cells.Remove(c)
                        Next
                    Next
                End If
                _grid.Changed()
            End Set
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Column
            Get
                Return _items(index)
            End Get
        End Property
    End Class

    Public Class CellRange
        Private ReadOnly _grid As C1FlexGrid
        Private ReadOnly _r1, _c1, _r2, _c2 As Integer

        Friend Sub New(grid As C1FlexGrid, r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer)
            _grid = grid
            _r1 = r1
            _c1 = c1
            _r2 = r2
            _c2 = c2
        End Sub

        ''' <summary>Reads the first cell; setting writes every cell of the range.</summary>
        Public Property Data As Object
            Get
                Return _grid(_r1, _c1)
            End Get
            Set(value As Object)
                For r = _r1 To _r2
                    For c = _c1 To _c2
                        _grid(r, c) = value
                    Next
                Next
            End Set
        End Property
    End Class

    Public Class CellStyle
        Public Property WordWrap As Boolean
    End Class

    Public Class CellStyleCollection
        Public ReadOnly Property Normal As New CellStyle
    End Class

    Public Class GridPrinter
        Public ReadOnly Property PrintDocument As New PrintDocument
        Public ReadOnly Property PrintPreviewDialog As New PrintPreviewDialog
        Public Property HeaderFont As Font
    End Class

    Public Class C1FlexGrid
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>
        ''' The grid has only this vertical scroll bar, so columns past the right edge are cut off,
        ''' unlike C1FlexGrid, which scrolls both ways.
        ''' </summary>
        Private ReadOnly _scroll As New VScrollBar With {.Dock = DockStyle.Right, .Visible = False}
        Private _columnInfo As String

        Public ReadOnly Property Rows As RowCollection
        Public ReadOnly Property Cols As ColumnCollection
        Public ReadOnly Property Styles As New CellStyleCollection
        Public ReadOnly Property PrintParameters As New GridPrinter
        ''' <summary>
        ''' StyleInfo is only stored here and is never parsed or applied, unlike C1FlexGrid, where
        ''' setting it applies the styles that the string describes.
        ''' </summary>
        Public Property StyleInfo As String
        ''' <summary>
        ''' There is no cell editor, so users can't type into cells whatever this holds, unlike
        ''' C1FlexGrid, where True lets them edit cells.
        ''' </summary>
        Public Property AllowEditing As Boolean = True
        Public Property AllowMerging As AllowMergingEnum

        Public Sub New()
            Rows = New RowCollection(Me)
            Cols = New ColumnCollection(Me)
            Rows.Count = 50
            Rows.Fixed = 1
            Cols.Count = 10
            Cols.Fixed = 1
            DoubleBuffered = True
            BackColor = SystemColors.Window
            Controls.Add(_scroll)
            AddHandler _scroll.ValueChanged, Sub() Invalidate()
        End Sub

        ''' <summary>"count,fixed,…": the number of columns and of fixed columns.</summary>
        Public Property ColumnInfo As String
            Get
                Return _columnInfo
            End Get
            Set(value As String)
                _columnInfo = value
                Dim parts = value.Split(","c)
                Cols.Count = CInt(parts(0))
                Cols.Fixed = CInt(parts(1))
            End Set
        End Property

        Default Public Property Item(row As Integer, col As Integer) As Object
            Get
                Dim value As Object = Nothing
                Rows(row).Cells.TryGetValue(CheckCol(col), value)
                Return value
            End Get
            Set(value As Object)
                Rows(row).Cells(CheckCol(col)) = value
                Invalidate()
            End Set
        End Property

        Private Function CheckCol(col As Integer) As Integer
            If col < 0 OrElse col >= Cols.Count Then Throw New IndexOutOfRangeException("Column index out of range: " & col)
            Return col
        End Function

        Public Sub Clear()
            For Each r In Rows.Items
                r.Cells.Clear()
            Next
            Invalidate()
        End Sub

        ''' <summary>Selects a cell and scrolls up to its row where it lies above the view.</summary>
        Public Overloads Sub [Select](row As Integer, col As Integer, row2 As Integer, col2 As Integer)
            Dim top = RowOffset(row)
            If top < _scroll.Value Then _scroll.Value = top
        End Sub

        Public Function GetCellRange(r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer) As CellRange
            Return New CellRange(Me, r1, c1, r2, c2)
        End Function

        ''' <summary>A bitmap of the range as the screen shows it, hidden rows and columns left out.</summary>
        Public Function CreateImage(r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer) As Image
            Dim rowList = Shown(r1, r2, True)
            Dim colList = Shown(c1, c2, False)
            Dim bmp As New Bitmap(Math.Max(1, Total(colList, False)), Math.Max(1, Total(rowList, True)))
            Using g = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                DrawCells(g, rowList, colList, 0, 0)
            End Using
            Return bmp
        End Function

        ''' <summary>Prints the visible rows and columns, with header and footer on every page.</summary>
        Public Sub PrintGrid(docName As String, flags As PrintGridFlags, header As String, footer As String)
            Dim doc = PrintParameters.PrintDocument
            Dim rowList = Shown(0, Rows.Count - 1, True)
            Dim colList = Shown(0, Cols.Count - 1, False)
            Dim nextRow As Integer
            Dim begin As PrintEventHandler = Sub(s, e) nextRow = 0
            Dim page As PrintPageEventHandler =
                Sub(s, e)
                    Dim m = e.MarginBounds
                    Dim headerFont = If(PrintParameters.HeaderFont, Font)
                    ' Header and footer are each drawn as one plain string at the left margin.
                    ' Tab-separated sections and the {0} and {1} page placeholders therefore stay
                    ' as literal text, unlike C1FlexGrid's PrintGrid, which splits them at tabs
                    ' and fills in page numbers.
                    e.Graphics.DrawString(header, headerFont, Brushes.Black, m.Left, m.Top)
                    e.Graphics.DrawString(footer, Font, Brushes.Black, m.Left, m.Bottom + 10)
                    Dim top = m.Top + CInt(headerFont.GetHeight(e.Graphics)) + 10
                    Dim y = top
                    Dim pageRows As New List(Of Integer)
                    While nextRow < rowList.Count AndAlso (y + Rows(rowList(nextRow)).Height <= m.Bottom OrElse pageRows.Count = 0)
                        y += Rows(rowList(nextRow)).Height
                        pageRows.Add(rowList(nextRow))
                        nextRow += 1
                    End While
                    DrawCells(e.Graphics, pageRows, colList, m.Left, top)
                    e.HasMorePages = nextRow < rowList.Count
                End Sub
            doc.DocumentName = docName
            AddHandler doc.BeginPrint, begin
            AddHandler doc.PrintPage, page
            Try
                If flags.HasFlag(PrintGridFlags.ShowPreviewDialog) Then
                    PrintParameters.PrintPreviewDialog.Document = doc
                    PrintParameters.PrintPreviewDialog.ShowDialog()
                Else
                    doc.Print()
                End If
            Finally
                RemoveHandler doc.BeginPrint, begin
                RemoveHandler doc.PrintPage, page
            End Try
        End Sub

        ''' <summary>Writes the cells into an .xls file: numbers with their column's format, hidden
        ''' rows and columns hidden, and with SaveMergedRanges the merged cells of merging rows.</summary>
        Public Sub SaveExcel(path As String, flags As FileFlags)
            Dim book As New HSSFWorkbook()
            Dim sheet = book.CreateSheet(If(Name = "", "Sheet1", Name))
            Dim formats As New Dictionary(Of String, NPOI.SS.UserModel.ICellStyle)
            Dim allCols As New List(Of Integer)(Enumerable.Range(0, Cols.Count))
            For c = 0 To Cols.Count - 1
                sheet.SetColumnWidth(c, Math.Min(255 * 256, Cols(c).Width * 256 \ 7))
                If Cols(c).Width = 0 Then sheet.SetColumnHidden(c, True)
            Next
            For r = 0 To Rows.Count - 1
                Dim xr = sheet.CreateRow(r)
                xr.HeightInPoints = Rows(r).Height * 0.75F
                xr.ZeroHeight = Rows(r).Height = 0
                ' Every stored cell is written, including those of fixed rows and columns, unlike
                ' C1FlexGrid's SaveExcel, which leaves fixed cells out unless IncludeFixedCells is
                ' set.
                For Each cell In Rows(r).Cells
                    If cell.Value Is Nothing Then Continue For
                    Dim xc = xr.CreateCell(cell.Key)
                    If IsNumber(cell.Value) Then
                        xc.SetCellValue(Convert.ToDouble(cell.Value))
                        Dim fmt = Cols(cell.Key).Format
                        If fmt <> "" Then
                            If Not formats.ContainsKey(fmt) Then
                                formats(fmt) = book.CreateCellStyle()
                                formats(fmt).DataFormat = book.CreateDataFormat().GetFormat(fmt)
                            End If
                            xc.CellStyle = formats(fmt)
                        End If
                    Else
                        xc.SetCellValue(Convert.ToString(cell.Value, CultureInfo.CurrentCulture))
                    End If
                Next
                If flags.HasFlag(FileFlags.SaveMergedRanges) Then
                    Dim i = 0
                    While i < allCols.Count
                        Dim last = MergeEnd(r, allCols, i)
                        If last > i Then sheet.AddMergedRegion(New CellRangeAddress(r, r, allCols(i), allCols(last)))
                        i = last + 1
                    End While
                End If
            Next
            Using fs As New FileStream(path, FileMode.Create)
                book.Write(fs)
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Friend Sub Changed()
            Dim area = ClientSize.Height - Total(Shown(0, Rows.Fixed - 1, True), True)
            Dim body = Total(Shown(Rows.Fixed, Rows.Count - 1, True), True)
            _scroll.Visible = body > area AndAlso area > 0
            If _scroll.Visible Then
                _scroll.Maximum = body
                _scroll.LargeChange = area
                _scroll.SmallChange = Rows.DefaultSize
                If _scroll.Value > body - area Then _scroll.Value = body - area
            Else
                _scroll.Value = 0
            End If
            Invalidate()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Changed()
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If _scroll.Visible Then
                _scroll.Value = Math.Max(0, Math.Min(_scroll.Maximum - _scroll.LargeChange + 1, _scroll.Value - e.Delta \ 40 * _scroll.SmallChange))
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim colList = Shown(0, Cols.Count - 1, False)
            Dim fixedRows = Shown(0, Rows.Fixed - 1, True)
            Dim headerHeight = Total(fixedRows, True)
            DrawCells(e.Graphics, fixedRows, colList, 0, 0)
            e.Graphics.SetClip(New Rectangle(0, headerHeight, ClientSize.Width, ClientSize.Height - headerHeight))
            DrawCells(e.Graphics, Shown(Rows.Fixed, Rows.Count - 1, True), colList, 0, headerHeight - _scroll.Value)
        End Sub

        ''' <summary>The rows (or columns) of first..last that have a size above 0.</summary>
        Private Function Shown(first As Integer, last As Integer, isRow As Boolean) As List(Of Integer)
            Dim list As New List(Of Integer)
            For i = first To last
                If Extent(i, isRow) > 0 Then list.Add(i)
            Next
            Return list
        End Function

        Private Function Extent(i As Integer, row As Boolean) As Integer
            Return If(row, Rows(i).Height, Cols(i).Width)
        End Function

        Private Function Total(list As List(Of Integer), isRow As Boolean) As Integer
            Dim sum = 0
            For Each i In list
                sum += Extent(i, isRow)
            Next
            Return sum
        End Function

        Private Function RowOffset(row As Integer) As Integer
            Return Total(Shown(Rows.Fixed, row - 1, True), True)
        End Function

        Private Shared Function IsNumber(value As Object) As Boolean
            Return TypeOf value Is Double OrElse TypeOf value Is Single OrElse TypeOf value Is Integer OrElse
                TypeOf value Is Long OrElse TypeOf value Is Short OrElse TypeOf value Is Decimal
        End Function

        Private Function CellText(row As Integer, col As Integer) As String
            Dim value = Me(row, col)
            If IsNumber(value) AndAlso Cols(col).Format <> "" Then
                Return Convert.ToDouble(value).ToString(Cols(col).Format, CultureInfo.CurrentCulture)
            End If
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>The last index from i on whose cells a merging row shows as one cell.</summary>
        Private Function MergeEnd(row As Integer, colList As List(Of Integer), i As Integer) As Integer
            ' Cells merge only sideways within a row. Under Free, C1FlexGrid also merges equal
            ' cells down columns whose AllowMerging is set, and Column here has no such property.
            If AllowMerging = AllowMergingEnum.None OrElse Not Rows(row).AllowMerging Then Return i
            Dim text = CellText(row, colList(i))
            Dim last = i
            While text <> "" AndAlso last + 1 < colList.Count AndAlso CellText(row, colList(last + 1)) = text
                last += 1
            End While
            Return last
        End Function

        Private Sub DrawCells(g As Graphics, rowList As List(Of Integer), colList As List(Of Integer), x0 As Integer, y0 As Integer)
            Dim y = y0
            For Each r In rowList
                Dim h = Rows(r).Height
                Dim x = x0
                Dim i = 0
                While i < colList.Count
                    Dim last = MergeEnd(r, colList, i)
                    Dim w = 0
                    For k = i To last
                        w += Cols(colList(k)).Width
                    Next
                    Dim c = colList(i)
                    Dim rc As New Rectangle(x, y, w, h)
                    Dim isFixed = r < Rows.Fixed OrElse c < Cols.Fixed
                    g.FillRectangle(If(isFixed, SystemBrushes.Control, Brushes.White), rc)
                    g.DrawRectangle(Pens.LightGray, rc)
                    Using sf As New StringFormat()
                        sf.LineAlignment = StringAlignment.Center
                        If Rows(r).TextAlign = TextAlignEnum.CenterCenter Then
                            sf.Alignment = StringAlignment.Center
                        ElseIf IsNumber(Me(r, c)) Then
                            sf.Alignment = StringAlignment.Far
                        End If
                        If Not Styles.Normal.WordWrap Then sf.FormatFlags = StringFormatFlags.NoWrap
                        g.DrawString(CellText(r, c), Font, Brushes.Black, New RectangleF(x + 2, y, w - 4, h), sf)
                    End Using
                    x += w
                    i = last + 1
                End While
                y += h
            Next
        End Sub
    End Class

End Namespace
