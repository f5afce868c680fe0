' Stand-in for FarPoint.Win.Spread's sheet model (SheetView, Cell, Row, Column, headers, styles).
' A SheetView keeps its own cell store: a list of rows, each with a dictionary of cells (values, tags, notes, colours,
' fonts, locks, cell types, spans, borders); row-header cells sit in the same row under negative keys, so adding,
' removing and sorting rows carries them along. Cell, Row and Column are views on that store by index.
Imports System.ComponentModel
Imports FarPoint.Win.Spread.CellType

Namespace FarPoint.Win.Spread
    Public Enum CellHorizontalAlignment
        General
        Left
        Center
        Right
        Distributed
        Justify
    End Enum
    Public Enum CellVerticalAlignment
        General
        Top
        Center
        Bottom
        Distributed
        Justify
    End Enum
    Public Enum OperationMode
        Normal
        [ReadOnly]
        RowMode
        SingleSelect
        MultiSelect
        ExtendedSelect
    End Enum
    <Flags>
    Public Enum NonEmptyItemFlag
        Data = 1
        Style = 2
        Tag = 4
    End Enum
    Public Enum GridLineType
        None
        Flat
        Raised
        Lowered
    End Enum
    Public Enum GridLines
        None
        Horizontal
        Vertical
        Both
    End Enum
    Public Enum HeaderAutoText
        Blank
        Numbers
        Letters
    End Enum

    Public Class GridLine
        Public ReadOnly Property Type As GridLineType
        Public ReadOnly Property Color As Color
        ''' <summary>
        ''' Only the type and colour are kept. The highlight, shadow and width arguments are ignored
        ''' here, unlike Spread's GridLine, which stores them and exposes them as properties.
        ''' </summary>
        Public Sub New(type As GridLineType, Optional color As Color = Nothing, Optional highlight As Color = Nothing, Optional shadow As Color = Nothing, Optional width As Integer = 1)
            Me.Type = type : Me.Color = If(color.IsEmpty, Drawing.Color.FromArgb(208, 215, 229), color)
        End Sub
    End Class

    ' A style: the sheet's DefaultStyle, the headers' styles and named styles.
    Public Class StyleInfo
        Inherits GrapeCity.Spreadsheet.Win.BaseStyleInfo
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property VerticalAlignment As CellVerticalAlignment
        Public Property Parent As String
        Public Property VisualStyles As VisualStyles
        Public Property NoteIndicatorColor As Color
        Public Property CellType As BaseCellType
        Public Property Renderer As Object
        Public Property Border As CellBorder
        Friend Function ToData() As CellData
            Return New CellData With {.BackColor = BackColor, .ForeColor = ForeColor, .Font = Font, .CellType = CellType, .HAlign = HorizontalAlignment, .VAlign = VerticalAlignment, .Border = Border, .Locked = Locked}
        End Function
    End Class

    Public Class NamedStyle
        Inherits StyleInfo
        Public Property Name As String
        Public Sub New(Optional name As String = "", Optional parent As String = Nothing)
            Me.Name = name : Me.Parent = parent
        End Sub
    End Class

    Friend Class CellData
        Public Value, Tag As Object
        Public Note, Formula, StyleName As String
        Public BackColor, ForeColor As Color
        Public Font As Font
        Public Locked As Boolean?
        Public CellType As BaseCellType
        Public HAlign As CellHorizontalAlignment
        Public VAlign As CellVerticalAlignment
        Public Border As CellBorder
        Public RowSpan As Integer = 1, ColSpan As Integer = 1
        Public VisualStyles As VisualStyles
        Public Function Clone() As CellData
            Return DirectCast(MemberwiseClone(), CellData)
        End Function
    End Class

    ' A row or a column: its size and attributes; a row also holds its cells.
    Friend Class LineData
        Inherits CellData
        Public Size As Single = -1
        Public Visible As Boolean = True, Resizable As Boolean = True, TabStop As Boolean = True
        Public Label As String
        Public SortIndicator As Model.SortIndicator
        Public Cells As New Dictionary(Of Integer, CellData)
    End Class

    Friend Enum Area
        Data
        ColumnHeader
        RowHeader
        Footer
    End Enum

    ' The merged look of one cell: own settings, then row, column, named style and default style.
    Friend Class EffStyle
        Public Back, Fore As Color
        Public Font As Font
        Public Type As BaseCellType
        Public H As CellHorizontalAlignment, V As CellVerticalAlignment
        Public Locked As Boolean
        Public Border As CellBorder
    End Class

    Public Class SheetView
        Implements ISupportInitialize
        Friend rowList As New List(Of LineData), colList As New List(Of LineData)
        Friend defRow As LineData, defCol As LineData
        Friend TopRow, LeftCol As Integer
        Friend Selections As New List(Of Rectangle)
        Private _owner As FpSpread, _activeRow, _activeCol As Integer
        Private _colHeader As ColumnHeader, _rowHeader As RowHeader, _footer As ColumnHeader
        Private _cells As CellCollection, _rows As RowCollection, _cols As ColumnCollection

        Public Sub New()
            Reset()
        End Sub
        Public Sub New(name As String)
            Me.New() : SheetName = name
        End Sub

        Public Sub Reset()
            rowList.Clear() : colList.Clear() : Selections.Clear()
            defRow = New LineData With {.Size = 20} : defCol = New LineData With {.Size = 60}
            _colHeader = New ColumnHeader(Me, Area.ColumnHeader) : _rowHeader = New RowHeader(Me)
            _footer = New ColumnHeader(Me, Area.Footer) With {.Visible = False, .RowCount = 0}
            _cells = New CellCollection(Me, Area.Data) : _rows = New RowCollection(Me, Area.Data) : _cols = New ColumnCollection(Me, Area.Data)
            DefaultStyle = New StyleInfo : SheetCornerStyle = New StyleInfo : ColumnFooterSheetCornerStyle = New StyleInfo : FilterBarHeaderStyle = New StyleInfo
            FilterBar = New FilterBar : PrintInfo = New PrintInfo
            HorizontalGridLine = New GridLine(GridLineType.Flat) : VerticalGridLine = New GridLine(GridLineType.Flat)
            _activeRow = 0 : _activeCol = 0 : TopRow = 0 : LeftCol = 0
            SheetName = If(SheetName, "Sheet1") : Visible = True : Protect = True
            OperationMode = OperationMode.Normal
            Changed()
        End Sub

        Public Property FpSpread As FpSpread
            Get
                Return _owner
            End Get
            Set(value As FpSpread)
                _owner = value
            End Set
        End Property
        Friend Sub Changed()
            _owner?.Invalidate()
        End Sub

        Public Property SheetName As String
        Private _visible As Boolean
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                _owner?.SheetVisibilityChanged()
            End Set
        End Property
        Public Property Protect As Boolean
        Public Property OperationMode As OperationMode
        Public Property ReferenceStyle As Model.ReferenceStyle
        Public Property SelectionPolicy As Model.SelectionPolicy
        Public Property SelectionUnit As Model.SelectionUnit
        Public Property SelectionBackColor As Color = Color.Empty
        Public Property SelectionForeColor As Color = Color.Empty
        Public Property GrayAreaBackColor As Color = Color.Empty
        Public Property AutoCalculation As Boolean = True
        Public Property DisplayZero As Boolean = True
        Public Property DefaultStyleName As String
        Public Property ActiveSkin As SheetSkin
        Public Property DefaultStyle As StyleInfo
        Public Property SheetCornerStyle As StyleInfo
        Public Property ColumnFooterSheetCornerStyle As StyleInfo
        Public Property FilterBarHeaderStyle As StyleInfo
        Public Property FilterBar As FilterBar
        Public Property PrintInfo As PrintInfo
        Public Property HorizontalGridLine As GridLine
        Public Property VerticalGridLine As GridLine
        Public Property SheetCornerHorizontalGridLine As GridLine
        Public Property SheetCornerVerticalGridLine As GridLine
        Public Property ColumnFooterSheetCornerHorizontalGridLine As GridLine
        Public Property ColumnFooterSheetCornerVerticalGridLine As GridLine
        Public Property FilterBarHeaderHorizontalGridLine As GridLine
        Public Property FilterBarHeaderVerticalGridLine As GridLine

        Public ReadOnly Property ColumnHeader As ColumnHeader
            Get
                Return _colHeader
            End Get
        End Property
        Public ReadOnly Property ColumnFooter As ColumnHeader
            Get
                Return _footer
            End Get
        End Property
        Public ReadOnly Property RowHeader As RowHeader
            Get
                Return _rowHeader
            End Get
        End Property
        Public ReadOnly Property Cells As CellCollection
            Get
                Return _cells
            End Get
        End Property
        Public ReadOnly Property Rows As RowCollection
            Get
                Return _rows
            End Get
        End Property
        Public ReadOnly Property Columns As ColumnCollection
            Get
                Return _cols
            End Get
        End Property

        Public Property RowCount As Integer
            Get
                Return rowList.Count
            End Get
            Set(value As Integer)
                value = Math.Max(0, value)
                If value < rowList.Count Then rowList.RemoveRange(value, rowList.Count - value)
                While rowList.Count < value : rowList.Add(New LineData) : End While
                TopRow = Math.Min(TopRow, Math.Max(0, value - 1))
                Changed()
            End Set
        End Property
        Public Property ColumnCount As Integer
            Get
                Return colList.Count
            End Get
            Set(value As Integer)
                value = Math.Max(0, value)
                If value < colList.Count Then
                    colList.RemoveRange(value, colList.Count - value)
                    For Each ln In rowList.Concat(_colHeader.lines).Concat(_footer.lines)
                        For Each k In ln.Cells.Keys.Where(Function(x) x >= value).ToList() : ln.Cells.Remove(k) : Next
                    Next
                End If
                While colList.Count < value : colList.Add(New LineData) : End While
                Changed()
            End Set
        End Property

        Public Property ActiveRowIndex As Integer
            Get
                Return Math.Min(_activeRow, rowList.Count - 1)
            End Get
            Set(value As Integer)
                _activeRow = value : Changed()
            End Set
        End Property
        Public Property ActiveColumnIndex As Integer
            Get
                Return Math.Min(_activeCol, colList.Count - 1)
            End Get
            Set(value As Integer)
                _activeCol = value : Changed()
            End Set
        End Property
        Public Sub SetActiveCell(row As Integer, column As Integer, Optional clearSelection As Boolean = True)
            _activeRow = row : _activeCol = column
            If clearSelection Then Selections.Clear() : Selections.Add(New Rectangle(column, row, 1, 1))
            Changed()
        End Sub
        Public Function IsSelected(row As Integer, column As Integer) As Boolean
            Return Selections.Any(Function(r) r.Contains(column, row))
        End Function

        ' --- store access ---
        Friend Function Line(a As Area, r As Integer) As LineData
            Dim lst = If(a = Area.ColumnHeader, _colHeader.lines, If(a = Area.Footer, _footer.lines, rowList))
            Return If(r >= 0 AndAlso r < lst.Count, lst(r), Nothing)
        End Function
        Friend Function Data(a As Area, r As Integer, c As Integer, create As Boolean) As CellData
            Dim ln = Line(a, r)
            If ln Is Nothing OrElse c < 0 Then Return Nothing
            Dim k = If(a = Area.RowHeader, -1 - c, c)
            Dim cd As CellData = Nothing
            If Not ln.Cells.TryGetValue(k, cd) AndAlso create Then cd = New CellData : ln.Cells(k) = cd
            Return cd
        End Function
        Friend Function ColCount(a As Area) As Integer
            Return If(a = Area.RowHeader, _rowHeader.ColumnCount, colList.Count)
        End Function

        Friend Function NamedStyleOf(name As String) As NamedStyle
            If String.IsNullOrEmpty(name) OrElse _owner Is Nothing Then Return Nothing
            Return _owner.NamedStyles.FirstOrDefault(Function(n) n.Name = name)
        End Function

        Friend Function Eff(a As Area, r As Integer, c As Integer) As EffStyle
            Dim chain As New List(Of CellData)
            Dim cd = Data(a, r, c, False)
            If cd IsNot Nothing Then chain.Add(cd)
            Dim ln = Line(a, r)
            If ln IsNot Nothing AndAlso a <> Area.RowHeader Then chain.Add(ln)
            Dim dflt As StyleInfo
            Select Case a
                Case Area.Data
                    If c >= 0 AndAlso c < colList.Count Then
                        chain.Add(colList(c))
                        Dim ns = NamedStyleOf(colList(c).StyleName)
                        If ns IsNot Nothing Then chain.Add(ns.ToData())
                    End If
                    dflt = DefaultStyle
                Case Area.RowHeader : dflt = _rowHeader.DefaultStyle
                Case Area.Footer : dflt = _footer.DefaultStyle
                Case Else : dflt = _colHeader.DefaultStyle
            End Select
            chain.Add(dflt.ToData())
            Dim hdr = a <> Area.Data
            Dim e As New EffStyle
            e.Back = chain.Select(Function(x) x.BackColor).FirstOrDefault(Function(x) Not x.IsEmpty)
            If e.Back.IsEmpty Then e.Back = If(hdr, SystemColors.Control, Color.White)
            e.Fore = chain.Select(Function(x) x.ForeColor).FirstOrDefault(Function(x) Not x.IsEmpty)
            If e.Fore.IsEmpty Then e.Fore = SystemColors.ControlText
            e.Font = If(chain.Select(Function(x) x.Font).FirstOrDefault(Function(x) x IsNot Nothing), If(_owner?.Font, Control.DefaultFont))
            e.Type = chain.Select(Function(x) x.CellType).FirstOrDefault(Function(x) x IsNot Nothing)
            e.H = chain.Select(Function(x) x.HAlign).FirstOrDefault(Function(x) x <> CellHorizontalAlignment.General)
            e.V = chain.Select(Function(x) x.VAlign).FirstOrDefault(Function(x) x <> CellVerticalAlignment.General)
            If e.V = CellVerticalAlignment.General Then e.V = CellVerticalAlignment.Center
            If e.H = CellHorizontalAlignment.General Then
                Dim v = cd?.Value
                Dim num = v IsNot Nothing AndAlso Not TypeOf v Is String AndAlso Not TypeOf v Is Boolean AndAlso IsNumeric(v)
                e.H = If(hdr OrElse TypeOf e.Type Is CheckBoxCellType, CellHorizontalAlignment.Center, If(num, CellHorizontalAlignment.Right, CellHorizontalAlignment.Left))
            End If
            e.Locked = If(chain.Select(Function(x) x.Locked).FirstOrDefault(Function(x) x.HasValue), False)
            e.Border = cd?.Border
            Return e
        End Function

        Friend Function CellTypeOf(a As Area, r As Integer, c As Integer) As BaseCellType
            Return If(a = Area.Data, Eff(a, r, c).Type, Nothing)
        End Function
        ' A cell's value, with a SUM(A1:B2) formula worked out over the cells it names.
        Friend Function ValueOf(cd As CellData) As Object
            ' Only a formula of the exact form SUM(A1:B2) is worked out here, by adding the Val of
            ' each cell in the block. Any other formula returns the stored value unchanged,
            ' whereas Spread's calculation engine evaluates its full set of functions and
            ' references.
            Dim m = System.Text.RegularExpressions.Regex.Match(If(cd?.Formula, ""), "^SUM\(([A-Z]+)(\d+):([A-Z]+)(\d+)\)$", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            If Not m.Success Then Return cd?.Value
            Dim col = Function(t As String) t.ToUpper().Aggregate(0, Function(n, ch) n * 26 + AscW(ch) - 64) - 1
            Dim sum As Double = 0
            For r = CInt(m.Groups(2).Value) - 1 To CInt(m.Groups(4).Value) - 1
                For c = col(m.Groups(1).Value) To col(m.Groups(3).Value)
                    sum += Val(If(Data(Area.Data, r, c, False)?.Value, "").ToString())
                Next
            Next
            Return sum
        End Function
        Friend Function TextOf(a As Area, r As Integer, c As Integer) As String
            Dim v = ValueOf(Data(a, r, c, False))
            Dim ct = CellTypeOf(a, r, c)
            Return If(ct, New GeneralCellType).Format(v)
        End Function
        ' The text a header cell shows: its own value, else the label/auto text in the last header row/column.
        Friend Function HeaderText(a As Area, r As Integer, c As Integer) As String
            Dim v = Data(a, r, c, False)?.Value
            If v IsNot Nothing Then Return v.ToString()
            If a = Area.ColumnHeader AndAlso r = _colHeader.RowCount - 1 AndAlso c < colList.Count Then
                If colList(c).Label IsNot Nothing Then Return colList(c).Label
                If _colHeader.AutoText = HeaderAutoText.Blank Then Return ""
                Return If(ReferenceStyle = Model.ReferenceStyle.A1, ColumnLetter(c), (c + 1).ToString())
            End If
            If a = Area.RowHeader AndAlso c = _rowHeader.ColumnCount - 1 AndAlso r < rowList.Count Then
                If rowList(r).Label IsNot Nothing Then Return rowList(r).Label
                Return If(_rowHeader.AutoText = HeaderAutoText.Blank, "", (r + 1).ToString())
            End If
            Return ""
        End Function
        Private Shared Function ColumnLetter(c As Integer) As String
            Dim s = ""
            c += 1
            While c > 0 : c -= 1 : s = ChrW(65 + c Mod 26) & s : c \= 26 : End While
            Return s
        End Function

        Friend Function Spans(a As Area) As List(Of Rectangle)
            Dim res As New List(Of Rectangle)
            Dim lst = If(a = Area.ColumnHeader, _colHeader.lines, If(a = Area.Footer, _footer.lines, rowList))
            For r = 0 To lst.Count - 1
                For Each kv In lst(r).Cells
                    Dim isRh = kv.Key < 0
                    If isRh <> (a = Area.RowHeader) Then Continue For
                    If kv.Value.RowSpan > 1 OrElse kv.Value.ColSpan > 1 Then res.Add(New Rectangle(If(isRh, -1 - kv.Key, kv.Key), r, kv.Value.ColSpan, kv.Value.RowSpan))
                Next
            Next
            Return res
        End Function

        ' --- operations ---
        Public Sub AddSpanCell(row As Integer, column As Integer, rowCount As Integer, columnCount As Integer)
            Dim cd = Data(Area.Data, row, column, True)
            If cd Is Nothing Then Return
            cd.RowSpan = Math.Max(1, rowCount) : cd.ColSpan = Math.Max(1, columnCount) : Changed()
        End Sub
        Public Sub ClearSpanCells()
            For Each ln In rowList
                For Each cd In ln.Cells.Values : cd.RowSpan = 1 : cd.ColSpan = 1 : Next
            Next
            Changed()
        End Sub
        Public Sub AddRows(row As Integer, count As Integer)
            row = Math.Max(0, Math.Min(row, rowList.Count))
            For i = 1 To count : rowList.Insert(row, New LineData) : Next
            Changed()
        End Sub
        Public Sub RemoveRows(row As Integer, count As Integer)
            If row < 0 OrElse row >= rowList.Count Then Return
            rowList.RemoveRange(row, Math.Min(count, rowList.Count - row))
            Changed()
        End Sub
        Public Sub ClearRange(row As Integer, column As Integer, rowCount As Integer, columnCount As Integer, dataOnly As Boolean)
            For r = Math.Max(0, row) To Math.Min(rowList.Count, row + rowCount) - 1
                For c = Math.Max(0, column) To column + columnCount - 1
                    Dim cd As CellData = Nothing
                    If Not rowList(r).Cells.TryGetValue(c, cd) Then Continue For
                    If dataOnly Then cd.Value = Nothing Else rowList(r).Cells.Remove(c)
                Next
            Next
            Changed()
        End Sub
        Public Sub CopyRange(fromRow As Integer, fromColumn As Integer, toRow As Integer, toColumn As Integer, rowCount As Integer, columnCount As Integer, dataOnly As Boolean)
            Dim copies As New List(Of Tuple(Of Integer, Integer, CellData))
            For r = 0 To rowCount - 1
                For c = 0 To columnCount - 1
                    Dim cd = Data(Area.Data, fromRow + r, fromColumn + c, False)
                    copies.Add(Tuple.Create(toRow + r, toColumn + c, cd?.Clone()))
                Next
            Next
            For Each t In copies
                Dim ln = Line(Area.Data, t.Item1)
                If ln Is Nothing OrElse t.Item2 < 0 Then Continue For
                If dataOnly Then
                    If t.Item3 IsNot Nothing OrElse ln.Cells.ContainsKey(t.Item2) Then Data(Area.Data, t.Item1, t.Item2, True).Value = t.Item3?.Value
                ElseIf t.Item3 Is Nothing Then
                    ln.Cells.Remove(t.Item2)
                Else
                    ln.Cells(t.Item2) = t.Item3
                End If
            Next
            Changed()
        End Sub
        Public Function GetCellFromTag(start As Cell, tag As String) As Cell
            Dim r0 = If(start Is Nothing, 0, start.Row.Index), c0 = If(start Is Nothing, -1, start.Column.Index)
            For r = r0 To rowList.Count - 1
                Dim best = Integer.MaxValue
                For Each kv In rowList(r).Cells
                    If kv.Key < 0 OrElse kv.Key >= best OrElse kv.Key >= colList.Count OrElse (r = r0 AndAlso kv.Key <= c0) Then Continue For
                    If kv.Value.Tag IsNot Nothing AndAlso kv.Value.Tag.ToString() = tag Then best = kv.Key
                Next
                If best < Integer.MaxValue Then Return New Cell(Me, Area.Data, r, best, r, best)
            Next
            Return Nothing
        End Function
        Public Function GetLastNonEmptyRow(Optional flags As NonEmptyItemFlag = NonEmptyItemFlag.Data) As Integer
            For r = rowList.Count - 1 To 0 Step -1
                For Each kv In rowList(r).Cells
                    If kv.Key < 0 OrElse kv.Key >= colList.Count Then Continue For
                    Dim cd = kv.Value
                    ' The Style flag is never tested, so a row whose cells carry only formatting
                    ' counts as empty in this stub. In Spread, passing Style makes styled cells
                    ' count as non-empty.
                    If (flags And NonEmptyItemFlag.Data) <> 0 AndAlso cd.Value IsNot Nothing AndAlso Not TypeOf cd.Value Is DBNull AndAlso cd.Value.ToString() <> "" Then Return r
                    If (flags And NonEmptyItemFlag.Tag) <> 0 AndAlso cd.Tag IsNot Nothing Then Return r
                Next
            Next
            Return -1
        End Function
        Public Function GetPreferredRowHeight(row As Integer, Optional ignoreHidden As Boolean = False) As Single
            Dim h = defRow.Size
            If row < 0 OrElse row >= rowList.Count Then Return h
            Using bmp As New Bitmap(1, 1), g = Graphics.FromImage(bmp)
                For c = 0 To colList.Count - 1
                    If ignoreHidden AndAlso Not colList(c).Visible Then Continue For
                    Dim s = TextOf(Area.Data, row, c)
                    If s = "" Then Continue For
                    Dim w = CInt(Columns(c).Width) - 2
                    h = Math.Max(h, g.MeasureString(s, Eff(Area.Data, row, c).Font, Math.Max(1, w)).Height + 4)
                Next
            End Using
            Return h
        End Function
        ' Reorders the rows by the values in one column (numbers as numbers, otherwise as text).
        Public Sub SortRows(column As Integer, ascending As Boolean, showIndicator As Boolean)
            Dim keyOf = Function(ln As LineData) As Object
                            Dim cd As CellData = Nothing
                            ln.Cells.TryGetValue(column, cd)
                            Return cd?.Value
                        End Function
            Dim cmp = Function(a As LineData, b As LineData) As Integer
                          Dim x = keyOf(a), y = keyOf(b)
                          Dim xs = If(x, "").ToString(), ys = If(y, "").ToString()
                          If xs = "" OrElse ys = "" Then Return If(xs = "", If(ys = "", 0, 1), -1) * If(ascending, 1, -1)
                          If IsNumeric(xs) AndAlso IsNumeric(ys) Then Return CDbl(xs).CompareTo(CDbl(ys))
                          Return String.CompareOrdinal(xs, ys)
                      End Function
            Dim sorted = If(ascending, rowList.OrderBy(Function(l) l, Comparer(Of LineData).Create(cmp)), rowList.OrderByDescending(Function(l) l, Comparer(Of LineData).Create(cmp))).ToList()
            rowList.Clear() : rowList.AddRange(sorted)
            For i = 0 To colList.Count - 1
                colList(i).SortIndicator = If(showIndicator AndAlso i = column, If(ascending, Model.SortIndicator.Ascending, Model.SortIndicator.Descending), Model.SortIndicator.None)
            Next
            Changed()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Changed()
        End Sub
    End Class

    ' One cell or a block of cells; reading gives the first cell, setting applies to the whole block.
    Public Class Cell
        Private ReadOnly s As SheetView, a As Area, r1, c1, r2, c2 As Integer
        Friend Sub New(sheet As SheetView, area As Area, row As Integer, column As Integer, row2 As Integer, column2 As Integer)
            s = sheet : a = area : r1 = row : c1 = column : r2 = row2 : c2 = column2
        End Sub
        Private Function Get1() As CellData
            Return s.Data(a, r1, c1, False)
        End Function
        Private Sub SetAll(act As Action(Of CellData))
            For r = r1 To r2
                For c = c1 To c2
                    Dim cd = s.Data(a, r, c, True)
                    If cd IsNot Nothing Then act(cd)
                Next
            Next
            s.Changed()
        End Sub

        Public Property Value As Object
            Get
                Return s.ValueOf(Get1())
            End Get
            Set(v As Object)
                SetAll(Sub(cd) cd.Value = v)
            End Set
        End Property
        Public Property Text As String
            Get
                Return If(a = Area.Data, s.TextOf(a, r1, c1), s.HeaderText(a, r1, c1))
            End Get
            Set(v As String)
                Dim ct = s.CellTypeOf(a, r1, c1)
                Value = If(ct Is Nothing, v, ct.Parse(v))
            End Set
        End Property
        Public Property Tag As Object
            Get
                Return Get1()?.Tag
            End Get
            Set(v As Object)
                SetAll(Sub(cd) cd.Tag = v)
            End Set
        End Property
        Public Property Note As String
            Get
                Return Get1()?.Note
            End Get
            Set(v As String)
                SetAll(Sub(cd) cd.Note = v)
            End Set
        End Property
        Public Property Formula As String
            Get
                Return Get1()?.Formula
            End Get
            Set(v As String)
                SetAll(Sub(cd) cd.Formula = v)
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return If(Get1()?.ForeColor, Color.Empty)
            End Get
            Set(v As Color)
                SetAll(Sub(cd) cd.ForeColor = v)
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return If(Get1()?.BackColor, Color.Empty)
            End Get
            Set(v As Color)
                SetAll(Sub(cd) cd.BackColor = v)
            End Set
        End Property
        Public Property Font As Font
            Get
                Return s.Eff(a, r1, c1).Font
            End Get
            Set(v As Font)
                SetAll(Sub(cd) cd.Font = v)
            End Set
        End Property
        Public Property Locked As Boolean
            Get
                Return s.Eff(a, r1, c1).Locked
            End Get
            Set(v As Boolean)
                SetAll(Sub(cd) cd.Locked = v)
            End Set
        End Property
        Public Property CellType As BaseCellType
            Get
                Return Get1()?.CellType
            End Get
            Set(v As BaseCellType)
                SetAll(Sub(cd) cd.CellType = v)
            End Set
        End Property
        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return If(Get1()?.HAlign, CellHorizontalAlignment.General)
            End Get
            Set(v As CellHorizontalAlignment)
                SetAll(Sub(cd) cd.HAlign = v)
            End Set
        End Property
        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return If(Get1()?.VAlign, CellVerticalAlignment.General)
            End Get
            Set(v As CellVerticalAlignment)
                SetAll(Sub(cd) cd.VAlign = v)
            End Set
        End Property
        Public Property Border As CellBorder
            Get
                Return Get1()?.Border
            End Get
            Set(v As CellBorder)
                SetAll(Sub(cd) cd.Border = v)
            End Set
        End Property
        Public Property VisualStyles As VisualStyles
            Get
                Return If(Get1()?.VisualStyles, VisualStyles.Auto)
            End Get
            Set(v As VisualStyles)
                SetAll(Sub(cd) cd.VisualStyles = v)
            End Set
        End Property
        Public Property ColumnSpan As Integer
            Get
                Return If(Get1()?.ColSpan, 1)
            End Get
            Set(v As Integer)
                Dim cd = s.Data(a, r1, c1, True)
                If cd IsNot Nothing Then cd.ColSpan = Math.Max(1, v) : s.Changed()
            End Set
        End Property
        Public Property RowSpan As Integer
            Get
                Return If(Get1()?.RowSpan, 1)
            End Get
            Set(v As Integer)
                Dim cd = s.Data(a, r1, c1, True)
                If cd IsNot Nothing Then cd.RowSpan = Math.Max(1, v) : s.Changed()
            End Set
        End Property
        Public ReadOnly Property Row As Row
            Get
                Return New Row(s, If(a = Area.RowHeader, Area.Data, a), r1, r2)
            End Get
        End Property
        Public ReadOnly Property Column As Column
            Get
                Return New Column(s, If(a = Area.ColumnHeader OrElse a = Area.Footer, Area.Data, a), c1, c2)
            End Get
        End Property
    End Class

    Public Class CellCollection
        Private ReadOnly s As SheetView, a As Area
        Friend Sub New(sheet As SheetView, area As Area)
            s = sheet : a = area
        End Sub
        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Return New Cell(s, a, row, column, row, column)
            End Get
        End Property
        Default Public ReadOnly Property Item(row As Integer, column As Integer, row2 As Integer, column2 As Integer) As Cell
            Get
                Return New Cell(s, a, row, column, row2, column2)
            End Get
        End Property
        Public Function [Get](row As Integer, column As Integer) As Cell
            Return Item(row, column)
        End Function
        Public Function [Get](row As Integer, column As Integer, row2 As Integer, column2 As Integer) As Cell
            Return Item(row, column, row2, column2)
        End Function
    End Class

    ' What a row and a column (or a block of them) share: reading gives the first line, setting applies to all.
    Public MustInherit Class SheetLine
        Friend ReadOnly s As SheetView, a As Area, i1, i2 As Integer
        Friend Sub New(sheet As SheetView, area As Area, index As Integer, index2 As Integer)
            s = sheet : a = area : i1 = index : i2 = index2
        End Sub
        Friend MustOverride Function Lines() As IEnumerable(Of LineData)
        Friend Function L1() As LineData
            Return If(Lines().FirstOrDefault(), New LineData)
        End Function
        Friend Sub SetAll(act As Action(Of LineData))
            For Each l In Lines() : act(l) : Next
            s.Changed()
        End Sub
        Public ReadOnly Property Index As Integer
            Get
                Return i1
            End Get
        End Property
        Public Property Visible As Boolean
            Get
                Return L1().Visible
            End Get
            Set(v As Boolean)
                SetAll(Sub(l) l.Visible = v)
            End Set
        End Property
        Public Property Resizable As Boolean
            Get
                Return L1().Resizable
            End Get
            Set(v As Boolean)
                SetAll(Sub(l) l.Resizable = v)
            End Set
        End Property
        Public Property Tag As Object
            Get
                Return L1().Tag
            End Get
            Set(v As Object)
                SetAll(Sub(l) l.Tag = v)
            End Set
        End Property
        Public Property Locked As Boolean
            Get
                Return If(L1().Locked, False)
            End Get
            Set(v As Boolean)
                SetAll(Sub(l) l.Locked = v)
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return L1().BackColor
            End Get
            Set(v As Color)
                SetAll(Sub(l) l.BackColor = v)
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return L1().ForeColor
            End Get
            Set(v As Color)
                SetAll(Sub(l) l.ForeColor = v)
            End Set
        End Property
        Public Property Font As Font
            Get
                Return L1().Font
            End Get
            Set(v As Font)
                SetAll(Sub(l) l.Font = v)
            End Set
        End Property
        Public Property CellType As BaseCellType
            Get
                Return L1().CellType
            End Get
            Set(v As BaseCellType)
                SetAll(Sub(l) l.CellType = v)
            End Set
        End Property
        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return L1().HAlign
            End Get
            Set(v As CellHorizontalAlignment)
                SetAll(Sub(l) l.HAlign = v)
            End Set
        End Property
        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return L1().VAlign
            End Get
            Set(v As CellVerticalAlignment)
                SetAll(Sub(l) l.VAlign = v)
            End Set
        End Property
        Public Property VisualStyles As VisualStyles
            Get
                Return L1().VisualStyles
            End Get
            Set(v As VisualStyles)
                SetAll(Sub(l) l.VisualStyles = v)
            End Set
        End Property
    End Class

    ' A row (or a block of rows) of the data area or of a header; index -1 is the collection's Default.
    Public Class Row
        Inherits SheetLine
        Friend Sub New(sheet As SheetView, area As Area, index As Integer, index2 As Integer)
            MyBase.New(sheet, area, index, index2)
        End Sub
        Friend Overrides Function Lines() As IEnumerable(Of LineData)
            If i1 < 0 Then Return {s.defRow}
            Return Enumerable.Range(i1, i2 - i1 + 1).Select(Function(i) s.Line(a, i)).Where(Function(l) l IsNot Nothing)
        End Function
        Public Property Height As Single
            Get
                Return If(L1().Size < 0, s.defRow.Size, L1().Size)
            End Get
            Set(v As Single)
                SetAll(Sub(l) l.Size = v)
            End Set
        End Property
        Public Property Label As String
            Get
                Return s.HeaderText(Area.RowHeader, i1, s.RowHeader.ColumnCount - 1)
            End Get
            Set(v As String)
                SetAll(Sub(l) l.Label = v)
                If i1 >= 0 AndAlso s.RowHeader.ColumnCount > 0 Then s.RowHeader.Cells(i1, s.RowHeader.ColumnCount - 1, i2, s.RowHeader.ColumnCount - 1).Value = v
            End Set
        End Property
        ' A row's border is drawn on each of its cells.
        Public Property Border As CellBorder
            Get
                Return L1().Border
            End Get
            Set(v As CellBorder)
                If i1 >= 0 Then s.Cells(i1, 0, i2, s.ColumnCount - 1).Border = v
                SetAll(Sub(l) l.Border = v)
            End Set
        End Property
    End Class

    Public Class Column
        Inherits SheetLine
        Friend Sub New(sheet As SheetView, area As Area, index As Integer, index2 As Integer)
            MyBase.New(sheet, area, index, index2)
        End Sub
        Friend Overrides Function Lines() As IEnumerable(Of LineData)
            If i1 < 0 Then Return {s.defCol}
            Dim lst = If(a = Area.RowHeader, s.RowHeader.colList, s.colList)
            Return Enumerable.Range(i1, i2 - i1 + 1).Where(Function(i) i < lst.Count).Select(Function(i) lst(i))
        End Function
        Public Property Width As Single
            Get
                Return If(L1().Size < 0, If(a = Area.RowHeader, 35, s.defCol.Size), L1().Size)
            End Get
            Set(v As Single)
                SetAll(Sub(l) l.Size = v)
            End Set
        End Property
        Public Property TabStop As Boolean
            Get
                Return L1().TabStop
            End Get
            Set(v As Boolean)
                SetAll(Sub(l) l.TabStop = v)
            End Set
        End Property
        ' The text of the column's cell in the last column-header row.
        Public Property Label As String
            Get
                Return s.HeaderText(Area.ColumnHeader, s.ColumnHeader.RowCount - 1, i1)
            End Get
            Set(v As String)
                SetAll(Sub(l) l.Label = v)
                If i1 >= 0 AndAlso s.ColumnHeader.RowCount > 0 Then s.ColumnHeader.Cells(s.ColumnHeader.RowCount - 1, i1, s.ColumnHeader.RowCount - 1, i2).Value = v
            End Set
        End Property
        Public Property StyleName As String
            Get
                Return L1().StyleName
            End Get
            Set(v As String)
                SetAll(Sub(l) l.StyleName = v)
            End Set
        End Property
        Public Property SortIndicator As Model.SortIndicator
            Get
                Return L1().SortIndicator
            End Get
            Set(v As Model.SortIndicator)
                SetAll(Sub(l) l.SortIndicator = v)
            End Set
        End Property
    End Class

    ' Rows of the data area or of a header; Item(tag) finds the row whose Tag is that string.
    Public Class RowCollection
        Private ReadOnly s As SheetView, a As Area
        Friend Sub New(sheet As SheetView, area As Area)
            s = sheet : a = area
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return If(a = Area.ColumnHeader, s.ColumnHeader.RowCount, If(a = Area.Footer, s.ColumnFooter.RowCount, s.RowCount))
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As Row
            Get
                Return New Row(s, a, index, index)
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer, index2 As Integer) As Row
            Get
                Return New Row(s, a, index, index2)
            End Get
        End Property
        Default Public ReadOnly Property Item(tag As String) As Row
            Get
                For i = 0 To Count - 1
                    Dim t = s.Line(a, i).Tag
                    If t IsNot Nothing AndAlso t.ToString() = tag Then Return Item(i)
                Next
                Return Nothing
            End Get
        End Property
        Public Function [Get](index As Integer) As Row
            Return Item(index)
        End Function
        Public ReadOnly Property [Default] As Row
            Get
                Return New Row(s, a, -1, -1)
            End Get
        End Property
        Public Sub Add(index As Integer, count As Integer)
            s.AddRows(index, count)
        End Sub
        Public Sub Remove(index As Integer, count As Integer)
            s.RemoveRows(index, count)
        End Sub
    End Class

    ' Columns of the sheet (or of the row header); Item(tag) finds the column whose Tag is that string.
    Public Class ColumnCollection
        Private ReadOnly s As SheetView, a As Area
        Friend Sub New(sheet As SheetView, area As Area)
            s = sheet : a = area
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return s.ColCount(a)
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As Column
            Get
                Return New Column(s, a, index, index)
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer, index2 As Integer) As Column
            Get
                Return New Column(s, a, index, index2)
            End Get
        End Property
        Default Public ReadOnly Property Item(tag As String) As Column
            Get
                Dim lst = If(a = Area.RowHeader, s.RowHeader.colList, s.colList)
                For i = 0 To lst.Count - 1
                    If lst(i).Tag IsNot Nothing AndAlso lst(i).Tag.ToString() = tag Then Return Item(i)
                Next
                Return Nothing
            End Get
        End Property
        Public Function [Get](index As Integer) As Column
            Return Item(index)
        End Function
        Public ReadOnly Property [Default] As Column
            Get
                Return New Column(s, a, -1, -1)
            End Get
        End Property
    End Class

    Public Class ColumnHeader
        Friend ReadOnly s As SheetView, a As Area
        Friend lines As New List(Of LineData)
        Friend Sub New(sheet As SheetView, area As Area)
            s = sheet : a = area : RowCount = 1
        End Sub
        Public Property Visible As Boolean = True
        Public Property AutoText As HeaderAutoText = HeaderAutoText.Letters
        Public Property DefaultStyle As New StyleInfo
        Public Property HorizontalGridLine As GridLine
        Public Property VerticalGridLine As GridLine
        Public Property RowCount As Integer
            Get
                Return lines.Count
            End Get
            Set(value As Integer)
                While lines.Count > Math.Max(0, value) : lines.RemoveAt(lines.Count - 1) : End While
                While lines.Count < value : lines.Add(New LineData) : End While
                s.Changed()
            End Set
        End Property
        Public ReadOnly Property Cells As CellCollection
            Get
                Return New CellCollection(s, a)
            End Get
        End Property
        Public ReadOnly Property Rows As RowCollection
            Get
                Return New RowCollection(s, a)
            End Get
        End Property
        Public ReadOnly Property Columns As ColumnCollection
            Get
                Return s.Columns
            End Get
        End Property
    End Class

    Public Class RowHeader
        Private ReadOnly s As SheetView
        Friend colList As New List(Of LineData)
        Friend Sub New(sheet As SheetView)
            s = sheet : ColumnCount = 1
        End Sub
        Public Property Visible As Boolean = True
        Public Property AutoText As HeaderAutoText = HeaderAutoText.Numbers
        Public Property DefaultStyle As New StyleInfo
        Public Property HorizontalGridLine As GridLine
        Public Property VerticalGridLine As GridLine
        Public Property ColumnCount As Integer
            Get
                Return colList.Count
            End Get
            Set(value As Integer)
                While colList.Count > Math.Max(0, value) : colList.RemoveAt(colList.Count - 1) : End While
                While colList.Count < value : colList.Add(New LineData) : End While
                s.Changed()
            End Set
        End Property
        Public ReadOnly Property Cells As CellCollection
            Get
                Return New CellCollection(s, Area.RowHeader)
            End Get
        End Property
        Public ReadOnly Property Columns As ColumnCollection
            Get
                Return New ColumnCollection(s, Area.RowHeader)
            End Get
        End Property
        Public ReadOnly Property Rows As RowCollection
            Get
                Return s.Rows
            End Get
        End Property
    End Class

    Public Class FilterBar
        Public Property DefaultStyle As New StyleInfo
        Public Property HorizontalGridLine As GridLine
        Public Property VerticalGridLine As GridLine
    End Class
End Namespace

Namespace FarPoint.Win.Spread.Model
    Public Enum ReferenceStyle
        A1
        R1C1
    End Enum
    Public Enum SelectionPolicy
        [Single]
        Range
        MultiRange
    End Enum
    Public Enum SelectionUnit
        Cell
        Row
        Column
    End Enum
    Public Enum SortIndicator
        None
        Ascending
        Descending
    End Enum
End Namespace
