' Stand-in for FarPoint.Win.Spread.FpSpread (the FarPoint Spread grid control).
' Paints the active sheet as a plain grid (column header rows, row header columns, cells with their cell types,
' spans, grid lines and borders), sheet tabs at the bottom, scroll bars; hit-tests the mouse to raise CellClick,
' CellDoubleClick, ButtonClicked (check boxes toggle, combo box lists pick) and ActiveSheetChanged; keys raise KeyDown and
' DialogKey and move the active cell; typing, F2 or a double-click edits a text cell in place with a TextBox (a number cell's takes digits only).
Imports System.ComponentModel

Namespace FarPoint.Win.Spread
    Friend Structure Band
        Public Index, Pos, Size As Integer
        Public Sub New(i As Integer, p As Integer, s As Integer)
            Index = i : Pos = p : Size = s
        End Sub
    End Structure

    ' Where each visible row and column of a sheet lies, for painting, hit-testing and printing.
    Friend Class GridLayout
        Public Sheet As SheetView
        Public HdrRows As New List(Of Band), RhCols As New List(Of Band), Rows As New List(Of Band), Cols As New List(Of Band)

        Public Shared Function Build(s As SheetView, x0 As Integer, y0 As Integer, r0 As Integer, c0 As Integer, maxW As Integer, maxH As Integer, colHdr As Boolean, rowHdr As Boolean) As GridLayout
            Dim L As New GridLayout With {.Sheet = s}
            Dim y = y0, x = x0
            If colHdr Then
                For r = 0 To s.ColumnHeader.RowCount - 1
                    Dim h = CInt(s.ColumnHeader.Rows(r).Height)
                    If s.ColumnHeader.Rows(r).Visible AndAlso h > 0 Then L.HdrRows.Add(New Band(r, y, h)) : y += h
                Next
            End If
            If rowHdr Then
                For c = 0 To s.RowHeader.ColumnCount - 1
                    Dim w = CInt(s.RowHeader.Columns(c).Width)
                    If s.RowHeader.Columns(c).Visible AndAlso w > 0 Then L.RhCols.Add(New Band(c, x, w)) : x += w
                Next
            End If
            For r = Math.Max(0, r0) To s.RowCount - 1
                If y >= y0 + maxH Then Exit For
                Dim h = CInt(s.Rows(r).Height)
                If s.Rows(r).Visible AndAlso h > 0 Then L.Rows.Add(New Band(r, y, h)) : y += h
            Next
            For c = Math.Max(0, c0) To s.ColumnCount - 1
                If x >= x0 + maxW Then Exit For
                Dim w = CInt(s.Columns(c).Width)
                If s.Columns(c).Visible AndAlso w > 0 Then L.Cols.Add(New Band(c, x, w)) : x += w
            Next
            Return L
        End Function

        Public Function Right() As Integer
            Return If(Cols.Count > 0, Cols.Last.Pos + Cols.Last.Size, If(RhCols.Count > 0, RhCols.Last.Pos + RhCols.Last.Size, 0))
        End Function
        Public Function Bottom() As Integer
            Return If(Rows.Count > 0, Rows.Last.Pos + Rows.Last.Size, If(HdrRows.Count > 0, HdrRows.Last.Pos + HdrRows.Last.Size, 0))
        End Function

        Public Sub Paint(g As Graphics, showSel As Boolean, showGrid As Boolean)
            PaintArea(g, Area.Data, Rows, Cols, showSel, showGrid)
            PaintArea(g, Area.ColumnHeader, HdrRows, Cols, False, True)
            PaintArea(g, Area.RowHeader, Rows, RhCols, False, True)
            If HdrRows.Count > 0 AndAlso RhCols.Count > 0 Then
                Dim rc As New Rectangle(RhCols(0).Pos, HdrRows(0).Pos, RhCols.Last.Pos + RhCols.Last.Size - RhCols(0).Pos, HdrRows.Last.Pos + HdrRows.Last.Size - HdrRows(0).Pos)
                g.FillRectangle(SystemBrushes.Control, rc)
                g.DrawRectangle(SystemPens.ControlDark, rc.X, rc.Y, rc.Width - 1, rc.Height - 1)
            End If
        End Sub

        Private Shared Function K(r As Integer, c As Integer) As Long
            Return CLng(r) * 1000000L + c
        End Function

        Private Sub PaintArea(g As Graphics, a As Area, rb As List(Of Band), cb As List(Of Band), showSel As Boolean, showGrid As Boolean)
            If rb.Count = 0 OrElse cb.Count = 0 Then Return
            Dim cover As New Dictionary(Of Long, Rectangle)
            For Each sp In Sheet.Spans(a)
                For r = sp.Y To sp.Bottom - 1
                    For c = sp.X To sp.Right - 1 : cover(K(r, c)) = sp : Next
                Next
            Next
            Dim done As New HashSet(Of Long)
            For Each rbd In rb
                For Each cbd In cb
                    Dim r = rbd.Index, c = cbd.Index
                    Dim rect As New Rectangle(cbd.Pos, rbd.Pos, cbd.Size, rbd.Size)
                    Dim sp As Rectangle
                    If cover.TryGetValue(K(r, c), sp) Then
                        r = sp.Y : c = sp.X
                        If Not done.Add(K(r, c)) Then Continue For
                        Dim rs = rb.Where(Function(b) b.Index >= sp.Y AndAlso b.Index < sp.Bottom).ToList()
                        Dim cs = cb.Where(Function(b) b.Index >= sp.X AndAlso b.Index < sp.Right).ToList()
                        rect = New Rectangle(cs(0).Pos, rs(0).Pos, cs.Last.Pos + cs.Last.Size - cs(0).Pos, rs.Last.Pos + rs.Last.Size - rs(0).Pos)
                    End If
                    PaintCell(g, a, r, c, rect, showSel, showGrid)
                Next
            Next
        End Sub

        Private Sub PaintCell(g As Graphics, a As Area, r As Integer, c As Integer, rect As Rectangle, showSel As Boolean, showGrid As Boolean)
            Dim s = Sheet, e = s.Eff(a, r, c)
            Dim back = e.Back
            If showSel AndAlso a = Area.Data AndAlso s.IsSelected(r, c) AndAlso Not (r = s.ActiveRowIndex AndAlso c = s.ActiveColumnIndex) Then
                Dim sc = If(s.SelectionBackColor.IsEmpty, SystemColors.Highlight, s.SelectionBackColor)
                back = Color.FromArgb((back.R * 3 + sc.R) \ 4, (back.G * 3 + sc.G) \ 4, (back.B * 3 + sc.B) \ 4)
            End If
            Using b As New SolidBrush(back)
                g.FillRectangle(b, rect)
            End Using
            Dim clip = g.Clip
            g.SetClip(rect, Drawing2D.CombineMode.Intersect)
            If a = Area.Data Then
                Dim ct = If(e.Type, New CellType.GeneralCellType)
                ct.Paint(g, rect, s.ValueOf(s.Data(a, r, c, False)), e.Font, e.Fore, e.H, e.V, False)
            Else
                CellType.BaseCellType.DrawText(g, s.HeaderText(a, r, c), rect, e.Font, e.Fore, e.H, e.V, True)
            End If
            g.Clip = clip
            If a <> Area.Data Then
                g.DrawRectangle(SystemPens.ControlDark, rect.X, rect.Y, rect.Width - 1, rect.Height - 1)
            ElseIf showGrid Then
                If s.VerticalGridLine IsNot Nothing AndAlso s.VerticalGridLine.Type <> GridLineType.None Then
                    Using p As New Pen(s.VerticalGridLine.Color) : g.DrawLine(p, rect.Right - 1, rect.Top, rect.Right - 1, rect.Bottom - 1) : End Using
                End If
                If s.HorizontalGridLine IsNot Nothing AndAlso s.HorizontalGridLine.Type <> GridLineType.None Then
                    Using p As New Pen(s.HorizontalGridLine.Color) : g.DrawLine(p, rect.Left, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1) : End Using
                End If
            End If
            e.Border?.Paint(g, rect)
        End Sub

        ' The rectangle of a data cell (its whole span) if it is laid out.
        Public Function CellRect(r As Integer, c As Integer) As Rectangle?
            Dim cd = Sheet.Data(Area.Data, r, c, False)
            Dim rs = Rows.Where(Function(b) b.Index >= r AndAlso b.Index < r + If(cd?.RowSpan, 1)).ToList()
            Dim cs = Cols.Where(Function(b) b.Index >= c AndAlso b.Index < c + If(cd?.ColSpan, 1)).ToList()
            If rs.Count = 0 OrElse cs.Count = 0 Then Return Nothing
            Return New Rectangle(cs(0).Pos, rs(0).Pos, cs.Last.Pos + cs.Last.Size - cs(0).Pos, rs.Last.Pos + rs.Last.Size - rs(0).Pos)
        End Function

        ' Which area, row and column lie under a point; a spanned cell answers with its anchor.
        Public Function HitTest(p As Point, ByRef a As Area, ByRef r As Integer, ByRef c As Integer) As Boolean
            Dim rb = Rows.FirstOrDefault(Function(b) p.Y >= b.Pos AndAlso p.Y < b.Pos + b.Size)
            Dim hb = HdrRows.FirstOrDefault(Function(b) p.Y >= b.Pos AndAlso p.Y < b.Pos + b.Size)
            Dim cb = Cols.FirstOrDefault(Function(b) p.X >= b.Pos AndAlso p.X < b.Pos + b.Size)
            Dim kb = RhCols.FirstOrDefault(Function(b) p.X >= b.Pos AndAlso p.X < b.Pos + b.Size)
            Dim inRow = rb.Size > 0, inHdr = hb.Size > 0, inCol = cb.Size > 0, inRh = kb.Size > 0
            If inRow AndAlso inCol Then
                a = Area.Data : r = rb.Index : c = cb.Index
            ElseIf inHdr AndAlso inCol Then
                a = Area.ColumnHeader : r = hb.Index : c = cb.Index
            ElseIf inRow AndAlso inRh Then
                a = Area.RowHeader : r = rb.Index : c = kb.Index
            Else
                Return False
            End If
            For Each sp In Sheet.Spans(a)
                If sp.Contains(c, r) Then r = sp.Y : c = sp.X : Exit For
            Next
            Return True
        End Function
    End Class

    Public Class FpSpread
        Inherits Control
        Implements ISupportInitialize

        Public Event CellClick As EventHandler(Of CellClickEventArgs)
        Public Event CellDoubleClick As EventHandler(Of CellClickEventArgs)
        Public Event ButtonClicked As EventHandler(Of EditorNotifyEventArgs)
        Public Event DialogKey As EventHandler(Of DialogKeyEventArgs)
        Public Event ActiveSheetChanged As EventHandler

        Private ReadOnly _sheets As SheetViewCollection
        Private _active As Integer
        Private ReadOnly vbar As New VScrollBar With {.Visible = False}, hbar As New HScrollBar With {.Visible = False}
        Private editor As EditBox, editing As Boolean, editRow, editCol As Integer
        Private tabs As New List(Of Tuple(Of Integer, Rectangle))
        Private lay As GridLayout
        Private anchorRow, anchorCol As Integer, dragging As Boolean
        Private ReadOnly maps As New Dictionary(Of String, InputMap)

        Public Sub New()
            _sheets = New SheetViewCollection(Me)
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            BackColor = SystemColors.AppWorkspace
            Controls.Add(vbar) : Controls.Add(hbar)
            AddHandler vbar.Scroll, Sub() If ActiveSheet IsNot Nothing Then ActiveSheet.TopRow = vbar.Value : Invalidate()
            AddHandler hbar.Scroll, Sub() If ActiveSheet IsNot Nothing Then ActiveSheet.LeftCol = hbar.Value : Invalidate()
        End Sub

        Public ReadOnly Property Sheets As SheetViewCollection
            Get
                Return _sheets
            End Get
        End Property
        Public ReadOnly Property NamedStyles As New NamedStyleCollection
        ''' <summary>
        ''' Skin, FocusRenderer, AllowCellOverflow, AllowDragDrop, AllowUserFormulas,
        ''' PaintActiveCellInSelection, PaintSelectionHeader, RetainSelectionBlock,
        ''' TextTipAppearance, TabStripInsertTab and TabStripRatio are only stored: nothing in this
        ''' stub reads them, so setting them changes neither painting nor behaviour, unlike FarPoint
        ''' Spread, where they do.
        ''' </summary>
        Public Property Skin As SpreadSkin
        Public Property FocusRenderer As Object
        Public Property BorderStyle As BorderStyle = BorderStyle.Fixed3D
        Public Property EditModeReplace As Boolean
        Public Property EditModePermanent As Boolean
        Public Property AllowCellOverflow As Boolean
        Public Property AllowDragDrop As Boolean
        Public Property AllowUserFormulas As Boolean
        Public Property PaintActiveCellInSelection As Boolean
        Public Property PaintSelectionHeader As Boolean = True
        Public Property RetainSelectionBlock As Boolean = True
        Public Property TextTipAppearance As TipAppearance
        Public ReadOnly Property TabStrip As New TabStrip
        Public Property TabStripInsertTab As Boolean
        Public Property TabStripRatio As Double = 0.5
        ''' <summary>
        ''' These scroll bar objects are separate from the vbar and hbar this stub actually shows,
        ''' so settings made on them have no visible effect, unlike FarPoint Spread, where they
        ''' configure the control's real scroll bars.
        ''' </summary>
        Public ReadOnly Property HorizontalScrollBar As New FpScrollBar
        Public ReadOnly Property VerticalScrollBar As New FpScrollBar
        Public Property HorizontalScrollBarPolicy As ScrollBarPolicy
        Public Property VerticalScrollBarPolicy As ScrollBarPolicy
        Private _tabPolicy As TabStripPolicy = TabStripPolicy.AsNeeded
        Public Property TabStripPolicy As TabStripPolicy
            Get
                Return _tabPolicy
            End Get
            Set(value As TabStripPolicy)
                _tabPolicy = value : Invalidate()
            End Set
        End Property

        Public Property ActiveSheetIndex As Integer
            Get
                Return If(_sheets.Count = 0, -1, Math.Min(_active, _sheets.Count - 1))
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= _sheets.Count OrElse value = ActiveSheetIndex Then Return
                EndEdit(True)
                _active = value : Invalidate()
                RaiseEvent ActiveSheetChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property ActiveSheet As SheetView
            Get
                Return If(_sheets.Count = 0, Nothing, _sheets(ActiveSheetIndex))
            End Get
            Set(value As SheetView)
                ActiveSheetIndex = _sheets.IndexOf(value)
            End Set
        End Property
        Friend Sub SheetsChanged()
            If _active >= _sheets.Count Then _active = Math.Max(0, _sheets.Count - 1)
            Invalidate()
        End Sub
        ' A hidden active sheet hands over to the first visible one.
        Friend Sub SheetVisibilityChanged()
            Dim s = ActiveSheet
            If s IsNot Nothing AndAlso Not s.Visible Then
                Dim i = _sheets.ToList().FindIndex(Function(x) x.Visible)
                If i >= 0 Then ActiveSheetIndex = i
            End If
            Invalidate()
        End Sub

        ''' <summary>
        ''' Returns a new SpreadView on every call, unlike FarPoint Spread, which returns the
        ''' control's existing root workbook view.
        ''' </summary>
        Public Function GetRootWorkbook() As SpreadView
            Return New SpreadView()
        End Function
        Public Sub SetInputMap(mode As InputMapMode, map As InputMap)
            maps(mode.ToString()) = map
        End Sub
        Public Sub SetInputMap(mode As InputMapMode, operation As OperationMode, map As InputMap)
            maps(mode.ToString() & "/" & operation.ToString()) = map
        End Sub
        ' The action bound to a key: the focused maps first (for the sheet's operation mode, then any), then the ancestor maps.
        Private Function KeyAction(key As Keys) As SpreadActions
            Dim op = If(ActiveSheet?.OperationMode, OperationMode.Normal).ToString()
            For Each k In {"WhenFocused/" & op, "WhenFocused", "WhenAncestorOfFocused/" & op, "WhenAncestorOfFocused"}
                Dim m As InputMap = Nothing
                If maps.TryGetValue(k, m) AndAlso m.Has(key) Then Return m.Get(New Keystroke(key, Keys.None))
            Next
            Return SpreadActions.None
        End Function
        ''' <summary>
        ''' The viewport index is ignored and only the active sheet's single top row changes, while
        ''' FarPoint Spread scrolls the named viewport of a split sheet.
        ''' </summary>
        Public Sub SetViewportTopRow(viewport As Integer, row As Integer)
            If ActiveSheet IsNot Nothing Then ActiveSheet.TopRow = Math.Max(0, row) : Invalidate()
        End Sub
        Public Sub SetViewportTopRow(rowViewport As Integer, columnViewport As Integer, row As Integer)
            SetViewportTopRow(rowViewport, row)
        End Sub
        ''' <summary>
        ''' Empty body, so no viewport is made active, while FarPoint Spread activates the given
        ''' viewport of the given sheet.
        ''' </summary>
        Public Sub SetActiveViewport(sheet As Integer, rowViewport As Integer, columnViewport As Integer)
        End Sub
        Public Sub PrintSheet(sheet As Integer)
            EndEdit(True)
            If sheet < 0 Then sheet = ActiveSheetIndex
            If sheet >= 0 AndAlso sheet < _sheets.Count Then SheetPrinter.Print(Me, _sheets(sheet))
        End Sub
        Public Sub PrintSheet(sheet As SheetView)
            PrintSheet(_sheets.IndexOf(sheet))
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub
        ' The client rectangle of a column's header cells (all header rows), if the column is in view.
        Friend Function HeaderRect(column As Integer) As Rectangle?
            Dim L = MakeLayout()
            If L Is Nothing OrElse L.HdrRows.Count = 0 Then Return Nothing
            Dim cb = L.Cols.FirstOrDefault(Function(b) b.Index = column)
            If cb.Size = 0 Then Return Nothing
            Return New Rectangle(cb.Pos, L.HdrRows(0).Pos, cb.Size, L.HdrRows.Last.Pos + L.HdrRows.Last.Size - L.HdrRows(0).Pos)
        End Function

        ' --- layout and painting ---
        Private Function TabsShown() As Boolean
            Return _tabPolicy Is TabStripPolicy.Always OrElse (_tabPolicy Is TabStripPolicy.AsNeeded AndAlso _sheets.Where(Function(s) s.Visible).Count() > 1)
        End Function
        Private Function Viewport() As Rectangle
            Dim b = If(BorderStyle = BorderStyle.None, 0, 1)
            Dim h = ClientSize.Height - 2 * b - If(TabsShown(), 22, 0) - If(hbar.Visible, hbar.Height, 0)
            Return New Rectangle(b, b, ClientSize.Width - 2 * b - If(vbar.Visible, vbar.Width, 0), Math.Max(0, h))
        End Function
        Private Function MakeLayout() As GridLayout
            Dim s = ActiveSheet
            If s Is Nothing Then Return Nothing
            Dim v = Viewport()
            Return GridLayout.Build(s, v.X, v.Y, s.TopRow, s.LeftCol, v.Width, v.Height, s.ColumnHeader.Visible, s.RowHeader.Visible)
        End Function
        Private Sub UpdateBars(s As SheetView)
            Dim v = Viewport()
            Dim full = GridLayout.Build(s, 0, 0, 0, 0, Integer.MaxValue \ 4, Integer.MaxValue \ 4, s.ColumnHeader.Visible, s.RowHeader.Visible)
            Dim needV = full.Bottom() > v.Height OrElse s.TopRow > 0, needH = full.Right() > v.Width OrElse s.LeftCol > 0
            Dim showV = VerticalScrollBarPolicy = ScrollBarPolicy.Always OrElse (VerticalScrollBarPolicy = ScrollBarPolicy.AsNeeded AndAlso needV)
            Dim showH = HorizontalScrollBarPolicy = ScrollBarPolicy.Always OrElse (HorizontalScrollBarPolicy = ScrollBarPolicy.AsNeeded AndAlso needH)
            Dim b = If(BorderStyle = BorderStyle.None, 0, 1), tabH = If(TabsShown(), 22, 0)
            vbar.SetBounds(ClientSize.Width - b - vbar.Width, b, vbar.Width, Math.Max(0, ClientSize.Height - 2 * b - tabH - If(showH, hbar.Height, 0)))
            hbar.SetBounds(b, ClientSize.Height - b - tabH - hbar.Height, Math.Max(0, ClientSize.Width - 2 * b - If(showV, vbar.Width, 0)), hbar.Height)
            vbar.Maximum = Math.Max(0, s.RowCount - 1) : vbar.LargeChange = 1 : vbar.Value = Math.Min(s.TopRow, vbar.Maximum)
            hbar.Maximum = Math.Max(0, s.ColumnCount - 1) : hbar.LargeChange = 1 : hbar.Value = Math.Min(s.LeftCol, hbar.Maximum)
            If vbar.Visible <> showV Then vbar.Visible = showV
            If hbar.Visible <> showH Then hbar.Visible = showH
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Dim s = ActiveSheet
            g.Clear(If(s Is Nothing OrElse s.GrayAreaBackColor.IsEmpty, BackColor, s.GrayAreaBackColor))
            If s IsNot Nothing Then
                UpdateBars(s)
                lay = MakeLayout()
                g.SetClip(Viewport())
                lay.Paint(g, True, True)
                Dim ar = lay.CellRect(s.ActiveRowIndex, s.ActiveColumnIndex)
                If ar.HasValue AndAlso Focused AndAlso Not editing Then
                    Using p As New Pen(Color.FromArgb(33, 115, 70), 2)
                        g.DrawRectangle(p, ar.Value.X + 1, ar.Value.Y + 1, ar.Value.Width - 2, ar.Value.Height - 2)
                    End Using
                End If
                g.ResetClip()
            End If
            If TabsShown() Then PaintTabs(g)
            If BorderStyle <> BorderStyle.None Then g.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            MyBase.OnPaint(e)
        End Sub

        Private Sub PaintTabs(g As Graphics)
            tabs.Clear()
            Dim y = ClientSize.Height - 22 - If(BorderStyle = BorderStyle.None, 0, 1), x = 4
            g.FillRectangle(SystemBrushes.Control, 0, y, ClientSize.Width, 22)
            For i = 0 To _sheets.Count - 1
                If Not _sheets(i).Visible Then Continue For
                Dim w = CInt(g.MeasureString(_sheets(i).SheetName, Font).Width) + 16
                Dim r As New Rectangle(x, y, w, 20)
                g.FillRectangle(If(i = ActiveSheetIndex, Brushes.White, SystemBrushes.ControlLight), r)
                g.DrawRectangle(SystemPens.ControlDark, r)
                Using f As New Font(Font, If(i = ActiveSheetIndex, FontStyle.Bold, FontStyle.Regular))
                    CellType.BaseCellType.DrawText(g, _sheets(i).SheetName, r, f, ForeColor, CellHorizontalAlignment.Center, CellVerticalAlignment.Center, False)
                End Using
                tabs.Add(Tuple.Create(i, r)) : x += w + 2
            Next
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e) : Invalidate()
        End Sub
        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e) : Invalidate()
        End Sub

        ' --- mouse ---
        Private Function Hit(p As Point, ByRef a As Area, ByRef r As Integer, ByRef c As Integer) As Boolean
            lay = MakeLayout()
            Return lay IsNot Nothing AndAlso Viewport().Contains(p) AndAlso lay.HitTest(p, a, r, c)
        End Function
        Private Function Multi(s As SheetView) As Boolean
            Return s.OperationMode = OperationMode.ExtendedSelect OrElse s.OperationMode = OperationMode.MultiSelect OrElse s.SelectionPolicy = Model.SelectionPolicy.MultiRange
        End Function
        Private Function RowSelect(s As SheetView) As Boolean
            Return s.OperationMode = OperationMode.RowMode OrElse s.OperationMode = OperationMode.ExtendedSelect OrElse s.OperationMode = OperationMode.MultiSelect OrElse s.SelectionUnit = Model.SelectionUnit.Row
        End Function
        Private Sub SelectTo(s As SheetView, r As Integer, c As Integer, add As Boolean)
            Dim rc = If(RowSelect(s), New Rectangle(0, Math.Min(anchorRow, r), Math.Max(1, s.ColumnCount), Math.Abs(r - anchorRow) + 1),
                        New Rectangle(Math.Min(anchorCol, c), Math.Min(anchorRow, r), Math.Abs(c - anchorCol) + 1, Math.Abs(r - anchorRow) + 1))
            If Not add AndAlso s.Selections.Count > 0 Then s.Selections.RemoveAt(s.Selections.Count - 1)
            s.Selections.Add(rc)
            s.Changed()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            EndEdit(True)
            If CanFocus AndAlso Not Focused Then Focus()
            For Each t In tabs
                If t.Item2.Contains(e.Location) AndAlso TabsShown() Then ActiveSheetIndex = t.Item1 : Return
            Next
            Dim a As Area, r, c As Integer
            If Not Hit(e.Location, a, r, c) Then Return
            Dim s = ActiveSheet
            If a = Area.Data AndAlso e.Button = MouseButtons.Left Then
                If (ModifierKeys And Keys.Shift) <> 0 AndAlso Multi(s) Then
                    s.ActiveRowIndex = r : s.ActiveColumnIndex = c : SelectTo(s, r, c, False)
                Else
                    Dim add = (ModifierKeys And Keys.Control) <> 0 AndAlso Multi(s)
                    anchorRow = r : anchorCol = c
                    s.SetActiveCell(r, c, Not add)
                    SelectTo(s, r, c, add)
                    dragging = True
                End If
            ElseIf a = Area.RowHeader AndAlso e.Button = MouseButtons.Left Then
                anchorRow = r : anchorCol = 0 : s.SetActiveCell(r, 0)
                s.Selections.Clear() : s.Selections.Add(New Rectangle(0, r, Math.Max(1, s.ColumnCount), 1))
            End If
            Dim ce As New CellClickEventArgs(GetRootWorkbook(), r, c, e.X, e.Y, e.Button, a = Area.ColumnHeader, a = Area.RowHeader)
            RaiseEvent CellClick(Me, ce)
            If a = Area.Data AndAlso e.Button = MouseButtons.Left AndAlso Not ce.Cancel Then ActivateCell(s, r, c)
        End Sub
        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If Not dragging OrElse e.Button <> MouseButtons.Left Then Return
            Dim a As Area, r, c As Integer
            If Hit(e.Location, a, r, c) AndAlso a = Area.Data AndAlso (r <> anchorRow OrElse c <> anchorCol) AndAlso ActiveSheet.OperationMode <> OperationMode.SingleSelect Then SelectTo(ActiveSheet, r, c, False)
        End Sub
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e) : dragging = False
        End Sub
        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim a As Area, r, c As Integer
            If Not Hit(e.Location, a, r, c) Then Return
            Dim ce As New CellClickEventArgs(GetRootWorkbook(), r, c, e.X, e.Y, e.Button, a = Area.ColumnHeader, a = Area.RowHeader)
            RaiseEvent CellDoubleClick(Me, ce)
            If a = Area.Data AndAlso Not ce.Cancel AndAlso e.Button = MouseButtons.Left Then BeginEdit(True, Nothing)
        End Sub
        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            s.TopRow = Math.Max(0, Math.Min(s.RowCount - 1, s.TopRow - Math.Sign(e.Delta) * 3)) : Invalidate()
        End Sub

        Private Function CanEdit(s As SheetView, r As Integer, c As Integer) As Boolean
            If s.OperationMode = OperationMode.ReadOnly Then Return False
            Return r >= 0 AndAlso c >= 0 AndAlso r < s.RowCount AndAlso c < s.ColumnCount AndAlso Not (s.Protect AndAlso s.Eff(Area.Data, r, c).Locked)
        End Function
        ' A click on a check box toggles it; a combo box shows its list, a pick from which sets it. Both raise ButtonClicked.
        Private Sub ActivateCell(s As SheetView, r As Integer, c As Integer)
            If Not CanEdit(s, r, c) Then Return
            Dim ct = s.CellTypeOf(Area.Data, r, c)
            If TypeOf ct Is CellType.CheckBoxCellType Then
                s.Cells(r, c).Value = Not CellType.CheckBoxCellType.IsChecked(s.Cells(r, c).Value)
                RaiseEvent ButtonClicked(Me, New EditorNotifyEventArgs(GetRootWorkbook(), Nothing, r, c))
            ElseIf TypeOf ct Is CellType.ComboBoxCellType Then
                ' A combo box cell opens a context menu of its items, and a pick sets the value at
                ' once, unlike FarPoint Spread, which opens an in-cell combo editor with a
                ' drop-down list.
                Dim cb = DirectCast(ct, CellType.ComboBoxCellType)
                Dim rc = lay?.CellRect(r, c)
                If Not rc.HasValue OrElse cb.Items Is Nothing Then Return
                Dim menu As New ContextMenuStrip
                For i = 0 To cb.Items.Length - 1
                    Dim idx = i
                    menu.Items.Add(cb.Items(i), Nothing, Sub()
                                                             s.Cells(r, c).Value = cb.ValueAt(idx)
                                                             RaiseEvent ButtonClicked(Me, New EditorNotifyEventArgs(GetRootWorkbook(), Nothing, r, c))
                                                         End Sub)
                Next
                menu.Show(Me, New Point(rc.Value.X, rc.Value.Bottom))
            ElseIf EditModePermanent AndAlso If(ct, New CellType.GeneralCellType).Editable Then
                BeginEdit(True, Nothing)
            End If
        End Sub

        ' --- keyboard ---
        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.Enter, Keys.Tab, Keys.Escape, Keys.PageUp, Keys.PageDown, Keys.Home, Keys.End
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso HandleKey(e.KeyData) Then e.Handled = True
        End Sub
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Not e.Handled AndAlso Not Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> " "c Then BeginEdit(False, e.KeyChar.ToString()) : e.Handled = True
        End Sub

        Private Function HandleKey(keyData As Keys) As Boolean
            Dim code = keyData And Keys.KeyCode, shift = (keyData And Keys.Shift) <> 0
            Select Case code
                Case Keys.Enter, Keys.Tab, Keys.Escape, Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.PageUp, Keys.PageDown, Keys.Home, Keys.End
                    Dim d As New DialogKeyEventArgs(keyData)
                    RaiseEvent DialogKey(Me, d)
                    If d.Handled Then Return True
            End Select
            Dim s = ActiveSheet
            If s Is Nothing OrElse s.RowCount = 0 OrElse s.ColumnCount = 0 Then Return False
            Select Case code
                Case Keys.Up : MoveActive(s, -1, 0)
                Case Keys.Down : MoveActive(s, 1, 0)
                Case Keys.Left : MoveActive(s, 0, -1)
                Case Keys.Right : MoveActive(s, 0, 1)
                ' PageUp and PageDown move a fixed 10 rows here, while FarPoint Spread moves by a
                ' page of the rows in view.
                Case Keys.PageUp : MoveActive(s, -10, 0)
                Case Keys.PageDown : MoveActive(s, 10, 0)
                Case Keys.Home : MoveActive(s, 0, -s.ColumnCount)
                Case Keys.End : MoveActive(s, 0, s.ColumnCount)
                Case Keys.Tab : MoveActive(s, 0, If(shift, -1, 1), True)
                Case Keys.Enter
                    Dim act = KeyAction(keyData)
                    If act = SpreadActions.MoveToNextColumn OrElse act = SpreadActions.MoveToNextColumnWrap Then MoveActive(s, 0, 1, True) Else MoveActive(s, If(shift, -1, 1), 0)
                Case Keys.Space
                    ActivateCell(s, s.ActiveRowIndex, s.ActiveColumnIndex)
                Case Keys.F2
                    BeginEdit(True, Nothing)
                Case Keys.Delete
                    If CanEdit(s, s.ActiveRowIndex, s.ActiveColumnIndex) Then s.Cells(s.ActiveRowIndex, s.ActiveColumnIndex).Value = Nothing
                Case Else
                    Return False
            End Select
            Return True
        End Function

        Private Sub MoveActive(s As SheetView, dr As Integer, dc As Integer, Optional wrap As Boolean = False)
            Dim r = Math.Max(0, s.ActiveRowIndex), c = Math.Max(0, s.ActiveColumnIndex)
            Dim stepR = Math.Sign(dr), stepC = Math.Sign(dc)
            For i = 1 To Math.Max(Math.Abs(dr), Math.Abs(dc))
                Dim nr = r + stepR, nc = c + stepC
                If wrap AndAlso nc >= s.ColumnCount Then nc = 0 : nr += 1
                If wrap AndAlso nc < 0 Then nc = s.ColumnCount - 1 : nr -= 1
                If nr < 0 OrElse nr >= s.RowCount OrElse nc < 0 OrElse nc >= s.ColumnCount Then Exit For
                r = nr : c = nc
                If Not s.Rows(r).Visible OrElse Not s.Columns(c).Visible Then i -= 1
            Next
            anchorRow = r : anchorCol = c
            s.SetActiveCell(r, c)
            If RowSelect(s) Then s.Selections.Clear() : s.Selections.Add(New Rectangle(0, r, s.ColumnCount, 1))
            EnsureVisible(s, r, c)
        End Sub
        Private Sub EnsureVisible(s As SheetView, r As Integer, c As Integer)
            If r < s.TopRow Then s.TopRow = r
            If c < s.LeftCol Then s.LeftCol = c
            Dim v = Viewport()
            For guard = 0 To 1000
                Dim L = MakeLayout()
                Dim rc = L.CellRect(r, c)
                Dim okR = rc.HasValue AndAlso rc.Value.Bottom <= v.Bottom OrElse s.TopRow >= r
                Dim okC = rc.HasValue AndAlso rc.Value.Right <= v.Right OrElse s.LeftCol >= c
                If okR AndAlso okC Then Exit For
                If Not okR Then s.TopRow += 1
                If Not okC Then s.LeftCol += 1
            Next
            Invalidate()
        End Sub

        ' --- in-place editing ---
        Private Class EditBox
            Inherits TextBox
            Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
                Select Case keyData And Keys.KeyCode
                    Case Keys.Enter, Keys.Tab, Keys.Escape, Keys.Up, Keys.Down
                        Return True
                End Select
                Return MyBase.IsInputKey(keyData)
            End Function
        End Class

        Private Sub BeginEdit(keepText As Boolean, first As String)
            Dim s = ActiveSheet
            If s Is Nothing OrElse editing Then Return
            Dim r = s.ActiveRowIndex, c = s.ActiveColumnIndex
            If Not CanEdit(s, r, c) Then Return
            Dim ct = s.CellTypeOf(Area.Data, r, c)
            If ct IsNot Nothing AndAlso Not (ct.Editable AndAlso If(first, "").All(AddressOf ct.Accepts)) Then Return
            EnsureVisible(s, r, c)
            lay = MakeLayout()
            Dim rc = lay.CellRect(r, c)
            If Not rc.HasValue Then Return
            If editor Is Nothing Then
                editor = New EditBox With {.BorderStyle = BorderStyle.None, .Visible = False}
                Controls.Add(editor)
                AddHandler editor.KeyDown, AddressOf EditorKeyDown
                AddHandler editor.KeyPress, Sub(o, e) e.Handled = Not Char.IsControl(e.KeyChar) AndAlso Not If(ActiveSheet?.CellTypeOf(Area.Data, editRow, editCol), New CellType.GeneralCellType).Accepts(e.KeyChar)
                AddHandler editor.LostFocus, Sub() EndEdit(True)
            End If
            Dim tc = TryCast(ct, CellType.TextCellType)
            editor.Multiline = tc IsNot Nothing AndAlso tc.Multiline
            editor.MaxLength = If(tc Is Nothing, 32767, Math.Max(1, tc.MaxLength))
            editor.Font = s.Eff(Area.Data, r, c).Font
            editor.Bounds = Rectangle.Inflate(rc.Value, -1, -1)
            editor.Text = If(keepText AndAlso Not EditModeReplace, s.TextOf(Area.Data, r, c), If(first, If(keepText, s.TextOf(Area.Data, r, c), "")))
            editRow = r : editCol = c : editing = True
            editor.Visible = True : editor.Focus()
            editor.SelectionStart = editor.TextLength
        End Sub
        Private Sub EndEdit(commit As Boolean)
            If Not editing Then Return
            editing = False
            Dim s = ActiveSheet
            If commit AndAlso s IsNot Nothing AndAlso editRow < s.RowCount AndAlso s.TextOf(Area.Data, editRow, editCol) <> editor.Text Then s.Cells(editRow, editCol).Text = editor.Text
            editor.Visible = False
            Invalidate()
        End Sub
        Private Sub EditorKeyDown(sender As Object, e As KeyEventArgs)
            Select Case e.KeyCode
                Case Keys.Escape
                    EndEdit(False) : Focus()
                Case Keys.Enter, Keys.Tab, Keys.Up, Keys.Down
                    If e.KeyCode = Keys.Enter AndAlso editor.Multiline AndAlso e.Alt Then Return
                    EndEdit(True) : Focus() : HandleKey(e.KeyData)
                Case Else
                    Return
            End Select
            e.Handled = True : e.SuppressKeyPress = True
        End Sub
    End Class
End Namespace
