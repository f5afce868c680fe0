' Stand-in for FarPoint Spread's printing (FpSpread.PrintSheet with the sheet's PrintInfo).
' Lays the sheet's cells out on pages (scaled down by a ScaleRule until it fits SmartPrintPagesWide x Tall), with the
' PrintInfo header and footer (/l /c /r /n /p /pc codes), and prints them through System.Drawing.Printing.PrintDocument.
' Where the machine has no printer, or LTCDRG_PRINT_DIR is set, each page is written as a PNG file at 300 dots an inch
' (A4: 2481 x 3507) into that folder (default: "prints" under the temp folder) so that a print can be looked at.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text.RegularExpressions

Namespace FarPoint.Win.Spread
    Friend Class SheetPrinter
        Private ReadOnly s As SheetView, pi As PrintInfo
        Private pages As New List(Of Tuple(Of Integer, Integer, Integer, Integer)) ' first row, end row, first col, end col
        Private scale As Single = 1
        Private colHdr, rowHdr As Boolean

        Private Sub New(sheet As SheetView)
            s = sheet : pi = sheet.PrintInfo
            colHdr = If(pi.ShowColumnHeader = PrintHeader.Inherit, s.ColumnHeader.Visible, pi.ShowColumnHeader = PrintHeader.Show)
            rowHdr = If(pi.ShowRowHeader = PrintHeader.Inherit, s.RowHeader.Visible, pi.ShowRowHeader = PrintHeader.Show)
        End Sub

        Public Shared Sub Print(spread As FpSpread, sheet As SheetView)
            Dim p As New SheetPrinter(sheet)
            Dim doc As New PrintDocument With {.DocumentName = sheet.SheetName}
            Dim land = sheet.PrintInfo.Orientation = PrintOrientation.Landscape
            Dim dir = Environment.GetEnvironmentVariable("LTCDRG_PRINT_DIR")
            Dim toFiles = Not String.IsNullOrEmpty(dir)
            If Not toFiles Then
                Try
                    toFiles = PrinterSettings.InstalledPrinters.Count = 0
                Catch
                    toFiles = True
                End Try
            End If
            If toFiles Then
                If String.IsNullOrEmpty(dir) Then dir = Path.Combine(Path.GetTempPath(), "prints")
                Directory.CreateDirectory(dir)
                Dim size = If(land, New Size(1169, 827), New Size(827, 1169))
                p.Paginate(size)
                Dim stamp = Date.Now.ToString("yyyyMMdd_HHmmss_fff")
                Dim safe = String.Concat(sheet.SheetName.Select(Function(ch) If(Path.GetInvalidFileNameChars().Contains(ch), "_"c, ch)))
                For i = 0 To p.pages.Count - 1
                    Using bmp As New Bitmap(size.Width * 3, size.Height * 3), g = Graphics.FromImage(bmp)
                        g.Clear(Color.White)
                        g.ScaleTransform(3, 3) ' the page in hundredths of an inch, drawn at 300 dots an inch
                        bmp.SetResolution(300, 300)
                        p.RenderPage(g, New Rectangle(Point.Empty, size), i)
                        Dim f = Path.Combine(dir, $"{safe}_{stamp}_p{i + 1}.png")
                        bmp.Save(f, Imaging.ImageFormat.Png)
                    End Using
                Next
                Return
            End If
            doc.DefaultPageSettings.Landscape = land
            If sheet.PrintInfo.ShowPrintDialog Then
                Using dlg As New PrintDialog With {.Document = doc, .UseEXDialog = True}
                    If dlg.ShowDialog(spread) <> DialogResult.OK Then Return
                End Using
            End If
            Dim pageNo = 0
            AddHandler doc.BeginPrint, Sub()
                                           pageNo = 0
                                           p.Paginate(doc.DefaultPageSettings.Bounds.Size)
                                       End Sub
            AddHandler doc.PrintPage, Sub(sender, e)
                                          p.RenderPage(e.Graphics, e.PageBounds, pageNo)
                                          pageNo += 1
                                          e.HasMorePages = pageNo < p.pages.Count
                                      End Sub
            If sheet.PrintInfo.Preview Then
                Using pv As New PrintPreviewDialog With {.Document = doc}
                    pv.ShowDialog(spread)
                End Using
            Else
                doc.Print()
            End If
        End Sub

        Private Function Body(page As Size) As Rectangle
            Dim m = pi.Margin
            Return New Rectangle(m.Left, m.Top + HeaderHeight(pi.Header), page.Width - m.Left - m.Right, page.Height - m.Top - m.Bottom - HeaderHeight(pi.Header) - HeaderHeight(pi.Footer))
        End Function

        ' Splits the sheet into pages of rows and columns, after choosing the scale the smart-print rules allow.
        Private Sub Paginate(page As Size)
            Dim body = Me.Body(page)
            Dim full = GridLayout.Build(s, 0, 0, 0, 0, Integer.MaxValue \ 4, Integer.MaxValue \ 4, colHdr, rowHdr)
            Dim w = Math.Max(1, full.Right()), h = Math.Max(1, full.Bottom())
            scale = 1
            Dim rule = pi.SmartPrintRules?.OfType(Of ScaleRule)().FirstOrDefault()
            If rule IsNot Nothing Then
                Dim f = rule.StartFactor, stepF = Math.Max(0.001F, Math.Abs(rule.Interval))
                Dim wide = Math.Max(1, pi.SmartPrintPagesWide), tall = Math.Max(1, pi.SmartPrintPagesTall)
                While f - stepF >= rule.EndFactor - 0.0001F AndAlso (w * f > body.Width * wide OrElse h * f > body.Height * tall)
                    f -= stepF
                End While
                scale = f
            End If
            pages.Clear()
            Dim bw = CInt(body.Width / scale), bh = CInt(body.Height / scale)
            Dim colStarts = Breaks(full.Cols, bw - If(full.RhCols.Count > 0, full.RhCols.Last.Pos + full.RhCols.Last.Size, 0))
            Dim rowStarts = Breaks(full.Rows, bh - If(full.HdrRows.Count > 0, full.HdrRows.Last.Pos + full.HdrRows.Last.Size, 0))
            For Each rr In rowStarts
                For Each cc In colStarts
                    pages.Add(Tuple.Create(rr.Item1, rr.Item2, cc.Item1, cc.Item2))
                Next
            Next
        End Sub
        Private Shared Function Breaks(bands As List(Of Band), room As Integer) As List(Of Tuple(Of Integer, Integer))
            Dim res As New List(Of Tuple(Of Integer, Integer))
            If bands.Count = 0 Then res.Add(Tuple.Create(0, 0)) : Return res
            Dim start = 0
            While start < bands.Count
                Dim used = 0, i = start
                Do While i < bands.Count AndAlso (i = start OrElse used + bands(i).Size <= room)
                    used += bands(i).Size : i += 1
                Loop
                res.Add(Tuple.Create(bands(start).Index, bands(i - 1).Index + 1))
                start = i
            End While
            Return res
        End Function

        Private Sub RenderPage(g As Graphics, page As Rectangle, index As Integer)
            If index >= pages.Count Then Return
            Dim pg = pages(index)
            Dim body = Me.Body(page.Size)
            Dim L = GridLayout.Build(s, 0, 0, pg.Item1, pg.Item3, Integer.MaxValue \ 4, Integer.MaxValue \ 4, colHdr, rowHdr)
            L.Rows.RemoveAll(Function(b) b.Index >= pg.Item2) : L.Cols.RemoveAll(Function(b) b.Index >= pg.Item4)
            Dim w = L.Right() * scale, h = L.Bottom() * scale
            Dim x0 = body.X + If((pi.Centering And Centering.Horizontal) <> 0, (body.Width - w) / 2, 0)
            Dim y0 = body.Y + If((pi.Centering And Centering.Vertical) <> 0, (body.Height - h) / 2, 0)
            Dim st = g.Save()
            g.TranslateTransform(CSng(x0), CSng(y0))
            g.ScaleTransform(scale, scale)
            L.Paint(g, False, pi.ShowGrid)
            If pi.ShowBorder Then g.DrawRectangle(Pens.Black, 0, 0, L.Right() - 1, L.Bottom() - 1)
            g.Restore(st)
            DrawHeader(g, pi.Header, New Rectangle(body.X, pi.Margin.Top, body.Width, HeaderHeight(pi.Header)), index)
            DrawHeader(g, pi.Footer, New Rectangle(body.X, body.Bottom, body.Width, HeaderHeight(pi.Footer)), index)
        End Sub

        ' Header/footer text: /n new line, /l /c /r alignment, /p page, /pc pages, /ds date, /ts time; font codes are read for size and bold.
        Private Shared Function Lines(text As String) As String()
            If String.IsNullOrEmpty(text) Then Return {}
            Return Regex.Split(text, "/n").Where(Function(l) l.Trim() <> "").ToArray()
        End Function
        ''' <summary>
        ''' Each line is given a fixed 22 hundredths of an inch whatever its /fz size, so text in a
        ''' large font can be cut off at the line's edge. The library sizes header lines by their
        ''' font.
        ''' </summary>
        Private Shared Function HeaderHeight(text As String) As Integer
            Return Lines(text).Length * 22
        End Function
        Private Sub DrawHeader(g As Graphics, text As String, area As Rectangle, page As Integer)
            Dim y = area.Y
            For Each ln In Lines(text)
                If Not Regex.IsMatch(ln, "^/[lcr]") Then ln = "/l" & ln
                ln = ln.Replace("/pc", pages.Count.ToString()).Replace("/p", (page + 1).ToString()).Replace("/ds", Date.Now.ToShortDateString()).Replace("/ts", Date.Now.ToShortTimeString())
                For Each m As Match In Regex.Matches(ln, "/([lcr])((?:(?!/[lcr]).)*)")
                    Dim seg = m.Groups(2).Value
                    Dim sz = Regex.Match(seg, "/fz""?([0-9.]+)""?"), bold = Regex.IsMatch(seg, "/fb1")
                    ' The font name (/fn), italic, underline and strike codes (/fi /fu /fk) are
                    ' removed here with no effect on the drawn text. Only /fz size and /fb1 bold
                    ' change the font, while the library applies every one of these codes.
                    seg = Regex.Replace(seg, "/f[nz]""[^""]*""|/f[biuk][01]|/fz[0-9.]+", "")
                    Using f As New Font(Control.DefaultFont.FontFamily, If(sz.Success, CSng(Val(sz.Groups(1).Value)), 10.0F), If(bold, FontStyle.Bold, FontStyle.Regular))
                        Dim h = If(m.Groups(1).Value = "l", CellHorizontalAlignment.Left, If(m.Groups(1).Value = "c", CellHorizontalAlignment.Center, CellHorizontalAlignment.Right))
                        CellType.BaseCellType.DrawText(g, seg, New Rectangle(area.X, y, area.Width, 22), f, Color.Black, h, CellVerticalAlignment.Center, False)
                    End Using
                Next
                y += 22
            Next
        End Sub
    End Class
End Namespace
