' Stand-in for the maker's grid helper library cspModComSpread (also referenced as pelnodexModComSpread):
' modComSpread (cell lookup by column tag, spans, borders, sort and search on a column, header search box,
' CSV export for a spreadsheet), clsSpreadPrint (list prints through the grid's printing), ColumnIndexResolver.
Imports System.IO
Imports System.Runtime.CompilerServices
Imports System.Text
Imports FarPoint.Win
Imports FarPoint.Win.Spread

Namespace cspModComSpread
    Public Delegate Function ColHeaderFunc(Of T, TResult)(arg As T) As TResult

    Public Module modComSpread
        ' The cell in a row and a column given by index or by the column's Tag.
        <Extension>
        Public Function CellX(sheet As SheetView, row As Integer, column As Integer) As Cell
            Return sheet.Cells(row, column)
        End Function
        <Extension>
        Public Function CellX(sheet As SheetView, row As Integer, columnTag As String) As Cell
            Dim col = sheet.Columns(columnTag)
            If col Is Nothing Then Throw New ArgumentException($"No column tagged '{columnTag}' in sheet '{sheet.SheetName}'.")
            Return sheet.Cells(row, col.Index)
        End Function

        ' Every grid on the form shows the ordinary arrow cursor.
        Public Sub SpreadSetCursor(owner As Control)
            For Each c As Control In owner.Controls
                If TypeOf c Is FpSpread Then c.Cursor = Cursors.Default
                SpreadSetCursor(c)
            Next
        End Sub

        ' A left click on a column header sorts the rows by that column, ascending first, then flipping.
        Public Sub SpreadSort(sender As Object, e As CellClickEventArgs)
            Dim spread = TryCast(sender, FpSpread)
            If spread Is Nothing OrElse Not e.ColumnHeader OrElse e.Button <> MouseButtons.Left Then Return
            Dim s = spread.ActiveSheet
            If s Is Nothing OrElse s.RowCount < 2 Then Return
            s.SortRows(e.Column, s.Columns(e.Column).SortIndicator <> FarPoint.Win.Spread.Model.SortIndicator.Ascending, True)
        End Sub

        ' Finds the next row (after the active one, wrapping) whose text in the column starts with (or equals) the value.
        Public Function SpreadSeek(spread As FpSpread, column As Integer, value As String, Optional exact As Boolean = False, Optional fromTop As Boolean = False) As Boolean
            Dim s = spread.ActiveSheet
            If s Is Nothing OrElse s.RowCount = 0 OrElse value = "" Then Return False
            Dim start = If(fromTop, 0, s.ActiveRowIndex + 1)
            For i = 0 To s.RowCount - 1
                Dim r = (start + i) Mod s.RowCount
                Dim t = s.Cells(r, column).Text.Trim()
                If If(exact, t = value, t.StartsWith(value, StringComparison.OrdinalIgnoreCase)) Then
                    s.SetActiveCell(r, column)
                    spread.SetViewportTopRow(0, r)
                    Return True
                End If
            Next
            Return False
        End Function

        ' Lays a control (a search box) over the header of a column.
        Public Sub SprHeader_Ctrl(spread As FpSpread, column As Integer, ctl As Control, Optional headerRow As Integer = 0, Optional offsetY As Integer = 0)
            Dim r = spread.HeaderRect(column)
            If Not r.HasValue Then Return
            If ctl.Parent Is Nothing Then spread.Parent.Controls.Add(ctl)
            Dim p = ctl.Parent.PointToClient(spread.PointToScreen(r.Value.Location))
            ctl.SetBounds(p.X, p.Y + offsetY, r.Value.Width, ctl.Height)
            ctl.BringToFront()
        End Sub

        ' A search box over a column header: Enter seeks the typed text in that column, leaving it removes it.
        Public Sub SprSearchShow(spread As FpSpread, sheetIndex As Integer, column As Integer, headerText As String)
            spread.ActiveSheetIndex = sheetIndex
            Dim box As New TextBox
            SprHeader_Ctrl(spread, column, box)
            If box.Parent Is Nothing Then box.Dispose() : Return
            AddHandler box.KeyDown, Sub(sender, e)
                                        If e.KeyCode = Keys.Enter Then SpreadSeek(spread, column, box.Text.Trim())
                                        If e.KeyCode = Keys.Escape Then spread.Focus()
                                    End Sub
            AddHandler box.Leave, Sub() box.BeginInvoke(Sub() box.Dispose())
            box.Focus()
        End Sub

        ' True when the selection covers more than one row.
        Public Function IsBlockedSpread(spread As FpSpread, sheetIndex As Integer) As Boolean
            Dim s = spread.Sheets(sheetIndex)
            Return s.Selections.Count > 1 OrElse s.Selections.Any(Function(r) r.Height > 1)
        End Function

        ' A right click on a cell makes it the active cell (a left click already does).
        Public Sub SetActiveCell_RClick(sender As Object, e As CellClickEventArgs)
            Dim spread = TryCast(sender, FpSpread)
            If spread Is Nothing OrElse e.ColumnHeader OrElse e.RowHeader OrElse e.Button <> MouseButtons.Right Then Return
            spread.ActiveSheet.SetActiveCell(e.Row, e.Column)
        End Sub

        ' Joins a block into one cell and writes its text, font and alignment.
        Public Sub AddSpanSet(sheet As SheetView, row As Integer, column As Integer, rowCount As Integer, columnCount As Integer, text As String, font As Font, hAlign As CellHorizontalAlignment, vAlign As CellVerticalAlignment)
            sheet.AddSpanCell(row, column, rowCount, columnCount)
            With sheet.Cells(row, column)
                .Value = text
                If font IsNot Nothing Then .Font = font
                .HorizontalAlignment = hAlign
                .VerticalAlignment = vAlign
            End With
        End Sub

        ' Draws the chosen outer edges of a block (thin black lines unless a side is given), keeping the cells' other edges.
        Public Sub BorderSet(sheet As SheetView, row1 As Integer, col1 As Integer, row2 As Integer, col2 As Integer, Optional side As ComplexBorderSide = Nothing, Optional left As Boolean = True, Optional top As Boolean = True, Optional right As Boolean = True, Optional bottom As Boolean = True)
            If side Is Nothing Then side = New ComplexBorderSide(ComplexBorderSideStyle.ThinLine, Color.Black)
            Dim spans = sheet.Spans(FarPoint.Win.Spread.Area.Data)
            Dim setSide = Sub(r As Integer, c As Integer, edge As Integer)
                              Dim sp = spans.FirstOrDefault(Function(x) x.Contains(c, r))
                              If Not sp.IsEmpty Then r = sp.Y : c = sp.X
                              Dim cell = sheet.Cells(r, c)
                              Dim old = TryCast(cell.Border, ComplexBorder)
                              Dim sides = If(old Is Nothing, New ComplexBorderSide(3) {}, {old.Left, old.Top, old.Right, old.Bottom})
                              sides(edge) = side
                              cell.Border = New ComplexBorder(sides(0), sides(1), sides(2), sides(3))
                          End Sub
            For r = row1 To row2
                If left Then setSide(r, col1, 0)
                If right Then setSide(r, col2, 2)
            Next
            For c = col1 To col2
                If top Then setSide(row1, c, 1)
                If bottom Then setSide(row2, c, 3)
            Next
        End Sub

        ' Writes the active sheet's visible cells to "<title>.csv" (UTF-8, opens in a spreadsheet) in the folder named by
        ' LTCDRG_OUT, else the user's Documents; returns the file's path.
        Public Function SaveExcel(title As String, spread As FpSpread, Optional columnHeaders As Boolean = True, Optional rowHeaders As Boolean = False, Optional hiddenColumns As Boolean = False) As String
            Dim s = spread.ActiveSheet
            If s Is Nothing Then Return ""
            Dim dir = Environment.GetEnvironmentVariable("LTCDRG_OUT")
            If String.IsNullOrEmpty(dir) Then dir = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            Directory.CreateDirectory(dir)
            Dim name = String.Concat(title.Select(Function(ch) If(Path.GetInvalidFileNameChars().Contains(ch), "_"c, ch)))
            Dim file = Path.Combine(dir, name & ".csv")
            Dim cols = Enumerable.Range(0, s.ColumnCount).Where(Function(c) hiddenColumns OrElse s.Columns(c).Visible).ToList()
            Dim rhCols = If(rowHeaders, Enumerable.Range(0, s.RowHeader.ColumnCount).ToList(), New List(Of Integer))
            Dim q = Function(t As String) If(t Is Nothing, "", """" & t.Replace("""", """""").Replace(vbCrLf, vbLf) & """")
            Dim sb As New StringBuilder
            If columnHeaders Then
                For hr = 0 To s.ColumnHeader.RowCount - 1
                    Dim r = hr
                    sb.AppendLine(String.Join(",", rhCols.Select(Function(c) "").Concat(cols.Select(Function(c) q(s.ColumnHeader.Cells(r, c).Text)))))
                Next
            End If
            For r = 0 To s.RowCount - 1
                If Not s.Rows(r).Visible Then Continue For
                Dim rr = r
                sb.AppendLine(String.Join(",", rhCols.Select(Function(c) q(s.RowHeader.Cells(rr, c).Text)).Concat(cols.Select(Function(c) q(s.Cells(rr, c).Text)))))
            Next
            IO.File.WriteAllText(file, sb.ToString(), New UTF8Encoding(True))
            Return file
        End Function

        ' Prints a sheet, reporting a failure instead of throwing.
        <Extension>
        Public Sub SafePrint(this As FpSpread, spread As FpSpread, sheetIndex As Integer)
            Try
                spread.PrintSheet(sheetIndex)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Sub
    End Module

    Public Module modCspComSpread
    End Module

    ' Finds a column of a sheet by its header text.
    Public Class ColumnIndexResolver
        Public Property Sheet As SheetView
        Public Sub New(sheet As SheetView)
            Me.Sheet = sheet
        End Sub
        Public Function GetColumnIndex(header As String) As Integer
            For c = 0 To Sheet.ColumnCount - 1
                For r = 0 To Sheet.ColumnHeader.RowCount - 1
                    If Sheet.ColumnHeader.Cells(r, c).Text.Trim() = header Then Return c
                Next
            Next
            Return -1
        End Function
    End Class

    ' List prints through the grid's printing: a title header, a footer with the page number, fitted to the page width.
    Public Class clsSpreadPrint
        Public Shared ReadOnly Property TitleFont As String = "/fn""굴림""/fz""14""/fb1"
        Public Shared ReadOnly Property HeaderFont As String = "/fn""굴림""/fz""9""/fb0"

        Public Shared Sub SpreadPrint(spread As FpSpread, sheetIndex As Integer, header As String, footer As String, showDialog As Boolean, columnHeader As PrintHeader, rowHeader As PrintHeader)
            With spread.Sheets(sheetIndex).PrintInfo
                .Header = header
                .Footer = footer
                .ShowPrintDialog = showDialog
                .ShowColumnHeader = If(columnHeader = PrintHeader.Hide, PrintHeader.Hide, PrintHeader.Show)
                .ShowRowHeader = If(rowHeader = PrintHeader.Hide, PrintHeader.Hide, PrintHeader.Show)
                .Centering = Centering.Horizontal
                .UseSmartPrint = True
                .SmartPrintPagesWide = 1
                .SmartPrintPagesTall = 1000
                .SmartPrintRules = New SmartPrintRulesCollection From {New ScaleRule(ResetOption.All, 1, 0.4F, 0.05F)}
            End With
            spread.PrintSheet(sheetIndex)
        End Sub

        Public Shared Sub EasyPrint(spread As FpSpread, sheetIndex As Integer, title As String, titleRight As String, subTitle As String, subTitleRight As String, orientation As PrintOrientation, columnHeader As PrintHeader, rowHeader As PrintHeader, showDialog As Boolean, preview As Boolean)
            spread.Sheets(sheetIndex).PrintInfo.Orientation = orientation
            spread.Sheets(sheetIndex).PrintInfo.Preview = preview
            Dim header = "/c" & TitleFont & title & "/r" & HeaderFont & titleRight & "/n" & "/l" & HeaderFont & subTitle & "/r" & HeaderFont & subTitleRight & "/n"
            Dim footer = "/l" & HeaderFont & "출력일자 : " & Format(Date.Now, "yyyy-MM-dd") & "/r" & HeaderFont & "#Page : /p / /pc"
            SpreadPrint(spread, sheetIndex, header, footer, showDialog, columnHeader, rowHeader)
        End Sub
    End Class
End Namespace

' The same library under its other name, for the one caller that names it in full.
Namespace pelnodexModComSpread
    Public Module modComSpread
        Public Sub SpreadSetCursor(owner As Control)
            cspModComSpread.modComSpread.SpreadSetCursor(owner)
        End Sub
    End Module
End Namespace
