' Builds a one-page, portrait, margin-free printable sepsis checklist on the form's sprList
' spreadsheet from one checklist record and the form's AdmissionRecord. The single method sizes
' the sheet and hides its grid. It then writes a header strip of chart, room, admission date and
' start date, and places the title, patient name and diagnosis date, and the criteria text at
' fixed row and column coordinates. Each criterion gets a 유/무 pair whose filled box is picked from
' a flag in the record. The page ends with the evaluator role and name, a signature image decoded
' from the record's bytes, and a border drawn last around the content.
Imports cspDrawPrint
Imports FarPoint.Win
Imports cspModComSpread

Namespace dalnoRen
Partial Public Class FrmLtcDrgPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the active sheet of sprList from osepR and the form-level AdmissionRecord. Every cell
    ''' is placed by absolute coordinates with AddSpanCell(row, column, rowCount, columnCount), so
    ''' moving one block means checking that its span does not overlap a neighbour. Flags Q1 and
    ''' Q21–Q24 are tested against 1, and Doctor is tested against the string "1". Any other value
    ''' falls to the else branch.
    ''' </summary>
    Private Sub sepListFormDisplay(ByVal osepR As modLtcDRG.emrSepListRecord)

        ' Two fonts are shared by most cells: strFont1 (bold) for headings and field labels, and
        ' strFont2 (regular) for values, criteria and the 유/무 boxes.
        Dim strFont1 As Font = New Font("돋움", 13, FontStyle.Bold)
        Dim strFont2 As Font = New Font("돋움", 13)

        With sprList.ActiveSheet
            ' Seventy rows give indices 0–69. The lowest content ends at row 64 (evaluator spans
            ' start at row 63 and are two rows tall), and the marker cell below uses row 69.
            .RowCount = 70

            ' Both grid lines are turned off so that only the border drawn at the end shows on
            ' screen and on paper.
            .HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
            .VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
            ' Zero margins on all four sides let the column and row grid map directly onto the
            ' printable page.
            .PrintInfo.Margin.Left = 0
            .PrintInfo.Margin.Right = 0
            .PrintInfo.Margin.Top = 0
            .PrintInfo.Margin.Bottom = 0
            .PrintInfo.Orientation = FarPoint.Win.Spread.PrintOrientation.Portrait

            ' Puts a blank but non-empty value at row 69, column 49, the far corner of the layout.
            ' Because a sheet's used range ends at its last non-empty cell, this stretches that
            ' range to cover the whole grid even where the bottom and right are empty.
            .Cells(69, 49).Value = " "

            ' The header strip on row 1 is made of label/value pairs, each one row tall. Values
            ' are 5 columns wide at columns 2, 11, 20 and 29, and labels are 3 columns wide at 8,
            ' 17 and 26, so each label ends right where its value starts (e.g. 8–10 then 11–15).
            ' The first value joins the chart number and Yuhyung with a hyphen: chart "12345" with
            ' Yuhyung "2" prints "12345-2".
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 1, 2, 1, 5, AdmissionRecord.Chart & "-" & osepR.Yuhyung, Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Left, FarPoint.Win.Spread.CellVerticalAlignment.Center)
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 1, 8, 1, 3, "병실 :", Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center)
            ' The room code is passed to vbFormat with a 3-4-2 digit mask, and both dates use a
            ' 4-2-2 mask, so each value is shown grouped with hyphens.
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 1, 11, 1, 5, modLtcDRG.vbFormat(AdmissionRecord.bsCode, "000-0000-00"), Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Left, FarPoint.Win.Spread.CellVerticalAlignment.Center)
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 1, 17, 1, 3, "입원일 :", Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center)
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 1, 20, 1, 5, modLtcDRG.vbFormat(AdmissionRecord.Ibymd, "0000-00-00"), Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Left, FarPoint.Win.Spread.CellVerticalAlignment.Center)
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 1, 26, 1, 3, "시작일 :", Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center)
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 1, 29, 1, 5, modLtcDRG.vbFormat(osepR.Startymd, "0000-00-00"), Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Left, FarPoint.Win.Spread.CellVerticalAlignment.Center)

            ' The title spans 3 rows by 40 columns (rows 7–9, columns 4–43). All three rows are
            ' raised to height 30 so the 24-point bold text fits inside the merged cell.
            .AddSpanCell(7, 4, 3, 40)
            .Cells(7, 4).Value = "패혈증 환자에 대한 점검표"
            .Cells(7, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(7, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(7, 4).Font = New Font("돋움", 24, FontStyle.Bold)
            .Rows(7).Height = 30
            .Rows(8).Height = 30
            .Rows(9).Height = 30

            ' The patient block sits on the right half: labels are 5 columns wide (31–35,
            ' right-aligned) and values are 10 columns wide (36–45, left-aligned). The label and
            ' value read as one line across the two spans.
            .AddSpanCell(14, 31, 2, 5)
            .Cells(14, 31).Value = "환자명 :"
            .Cells(14, 31).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 31).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(14, 31).Font = strFont1

            .AddSpanCell(14, 36, 2, 10)
            ' Trim drops leading and trailing spaces from the stored name so the left-aligned
            ' value starts at the span's edge.
            .Cells(14, 36).Value = Trim(osepR.Suname)
            .Cells(14, 36).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 36).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(14, 36).Font = strFont2

            ' The diagnosis-date line starts at row 16, directly below the two-row name spans
            ' (rows 14–15), so the two blocks do not overlap.
            .AddSpanCell(16, 31, 2, 5)
            .Cells(16, 31).Value = "진단일 :"
            .Cells(16, 31).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(16, 31).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(16, 31).Font = strFont1

            .AddSpanCell(16, 36, 2, 10)
            ' The diagnosis date is formatted with a year/month/day mask carrying Korean unit
            ' words. A value such as 20240105 is split 4-2-2 around those words.
            .Cells(16, 36).Value = modLtcDRG.vbFormat(osepR.Ymd, "0000년 00월 00일")
            .Cells(16, 36).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(16, 36).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(16, 36).Font = strFont2

            ' The lead sentence is split across two stacked 38-column spans (rows 23–24 and 25–26)
            ' rather than one, so each span carries a single line of text.
            .AddSpanCell(23, 5, 2, 38)
            .Cells(23, 5).Value = "'패혈증'으로 청구할 수 있는 패혈증의 진단기준은 다음 1 또는 2에 해당하는"
            .Cells(23, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(23, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(23, 5).Font = strFont1

            .AddSpanCell(25, 5, 2, 38)
            .Cells(25, 5).Value = "경우로 한다."
            .Cells(25, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(25, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(25, 5).Font = strFont1

            ' The "다음" marker is centred over the same 40 columns as the title, with rows 27–29
            ' left empty above it as spacing.
            .AddSpanCell(30, 4, 2, 40)
            .Cells(30, 4).Value = "- 다 음 -"
            .Cells(30, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(30, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(30, 4).Font = strFont1

            ' This row sets the column pattern repeated for every checkable item. The text spans
            ' columns 5–36, "유" is right-aligned in 37–38 with its box at 39, and "무" is
            ' right-aligned in 40–41 with its box at 42. Keep all five rows (35, 44, 48, 52, 56)
            ' on this pattern or the boxes will drift from their labels.
            .AddSpanCell(35, 5, 2, 32)
            .Cells(35, 5).Value = "1. 혈액내 균 혹은 균 독소가 증명된 경우 :"
            .Cells(35, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(35, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(35, 5).Font = strFont2

            .AddSpanCell(35, 37, 2, 2)
            .Cells(35, 37).Value = "유"
            .Cells(35, 37).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(35, 37).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(35, 37).Font = strFont2

            .AddSpanCell(35, 40, 2, 2)
            .Cells(35, 40).Value = "무"
            .Cells(35, 40).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(35, 40).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(35, 40).Font = strFont2

            ' Exactly one of the two boxes is filled: Q1 = 1 fills the 유 box at column 39 and
            ' leaves 무 empty. Any other value, including 0 or an unexpected 2, fills the 무 box
            ' instead. Both branches write the same two cells, so only the glyphs differ.
            If osepR.Q1 = 1 Then
                .AddSpanCell(35, 39, 2, 1)
                .Cells(35, 39).Value = "▣"
                .Cells(35, 39).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(35, 39).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(35, 39).Font = strFont2

                .AddSpanCell(35, 42, 2, 1)
                .Cells(35, 42).Value = "□"
                .Cells(35, 42).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(35, 42).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(35, 42).Font = strFont2
            Else
                .AddSpanCell(35, 39, 2, 1)
                .Cells(35, 39).Value = "□"
                .Cells(35, 39).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(35, 39).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(35, 39).Font = strFont2

                .AddSpanCell(35, 42, 2, 1)
                .Cells(35, 42).Value = "▣"
                .Cells(35, 42).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(35, 42).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(35, 42).Font = strFont2
            End If

            ' Criterion 2 has no box of its own, and only its sub-items (1)–(4) carry flags. The
            ' code does not count how many sub-items are set, so the "two or more" test stated in
            ' the text is left to whoever reads the printed form.
            .AddSpanCell(40, 5, 2, 38)
            .Cells(40, 5).Value = "2. 감염으로 인한 전신염증반응으로서 다음(1) ~ (4)의 항목 중에서 2가지 이상이"
            .Cells(40, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(40, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(40, 5).Font = strFont2

            .AddSpanCell(42, 5, 2, 38)
            .Cells(42, 5).Value = "    있는 경우 :"
            .Cells(42, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(42, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(42, 5).Font = strFont2

            ' Sub-items are indented one column (starting at column 6) and are 30 columns wide, so
            ' they end at 35. This leaves column 36 as a gap before the 유 label at 37.
            .AddSpanCell(44, 6, 2, 30)
            .Cells(44, 6).Value = "(1) 체온 > 38℃ 또는 < 36℃ :"
            .Cells(44, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(44, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(44, 6).Font = strFont2

            .AddSpanCell(44, 37, 2, 2)
            .Cells(44, 37).Value = "유"
            .Cells(44, 37).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(44, 37).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(44, 37).Font = strFont2

            .AddSpanCell(44, 40, 2, 2)
            .Cells(44, 40).Value = "무"
            .Cells(44, 40).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(44, 40).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(44, 40).Font = strFont2

            ' Same one-of-two rule as Q1, driven by Q21: 1 fills 유 at column 39, and anything else
            ' fills 무 at column 42.
            If osepR.Q21 = 1 Then
                .AddSpanCell(44, 39, 2, 1)
                .Cells(44, 39).Value = "▣"
                .Cells(44, 39).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(44, 39).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(44, 39).Font = strFont2

                .AddSpanCell(44, 42, 2, 1)
                .Cells(44, 42).Value = "□"
                .Cells(44, 42).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(44, 42).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(44, 42).Font = strFont2
            Else
                .AddSpanCell(44, 39, 2, 1)
                .Cells(44, 39).Value = "□"
                .Cells(44, 39).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(44, 39).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(44, 39).Font = strFont2

                .AddSpanCell(44, 42, 2, 1)
                .Cells(44, 42).Value = "▣"
                .Cells(44, 42).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(44, 42).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(44, 42).Font = strFont2
            End If

            ' Sub-item (2) sits four rows below (1), the same spacing used for (3) and (4),
            ' leaving a blank row between each two-row line.
            .AddSpanCell(48, 6, 2, 30)
            .Cells(48, 6).Value = "(2) 심박동수 > 90/분 :"
            .Cells(48, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(48, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(48, 6).Font = strFont2

            .AddSpanCell(48, 37, 2, 2)
            .Cells(48, 37).Value = "유"
            .Cells(48, 37).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(48, 37).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(48, 37).Font = strFont2

            .AddSpanCell(48, 40, 2, 2)
            .Cells(48, 40).Value = "무"
            .Cells(48, 40).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(48, 40).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(48, 40).Font = strFont2

            ' Q22 chooses the filled box for the heart-rate item with the same
            ' 1-versus-anything-else test.
            If osepR.Q22 = 1 Then
                .AddSpanCell(48, 39, 2, 1)
                .Cells(48, 39).Value = "▣"
                .Cells(48, 39).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(48, 39).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(48, 39).Font = strFont2

                .AddSpanCell(48, 42, 2, 1)
                .Cells(48, 42).Value = "□"
                .Cells(48, 42).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(48, 42).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(48, 42).Font = strFont2
            Else
                .AddSpanCell(48, 39, 2, 1)
                .Cells(48, 39).Value = "□"
                .Cells(48, 39).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(48, 39).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(48, 39).Font = strFont2

                .AddSpanCell(48, 42, 2, 1)
                .Cells(48, 42).Value = "▣"
                .Cells(48, 42).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(48, 42).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(48, 42).Font = strFont2
            End If

            ' Sub-item (3) is long but keeps the same 30-column span as the other sub-items, so
            ' the 유/무 columns stay aligned with the rows above.
            .AddSpanCell(52, 6, 2, 30)
            .Cells(52, 6).Value = "(3) 호흡수 > 24회/분 또는 이산화탄소분압 < 32mmHg :"
            .Cells(52, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(52, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(52, 6).Font = strFont2

            .AddSpanCell(52, 37, 2, 2)
            .Cells(52, 37).Value = "유"
            .Cells(52, 37).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(52, 37).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(52, 37).Font = strFont2

            .AddSpanCell(52, 40, 2, 2)
            .Cells(52, 40).Value = "무"
            .Cells(52, 40).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(52, 40).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(52, 40).Font = strFont2

            ' Q23 chooses the filled box for the breathing item with the same
            ' 1-versus-anything-else test.
            If osepR.Q23 = 1 Then
                .AddSpanCell(52, 39, 2, 1)
                .Cells(52, 39).Value = "▣"
                .Cells(52, 39).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(52, 39).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(52, 39).Font = strFont2

                .AddSpanCell(52, 42, 2, 1)
                .Cells(52, 42).Value = "□"
                .Cells(52, 42).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(52, 42).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(52, 42).Font = strFont2
            Else
                .AddSpanCell(52, 39, 2, 1)
                .Cells(52, 39).Value = "□"
                .Cells(52, 39).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(52, 39).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(52, 39).Font = strFont2

                .AddSpanCell(52, 42, 2, 1)
                .Cells(52, 42).Value = "▣"
                .Cells(52, 42).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(52, 42).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(52, 42).Font = strFont2
            End If

            ' Sub-item (4) runs over two lines (rows 56 and 58), but its 유/무 pair is placed only
            ' on the first line at row 56.
            .AddSpanCell(56, 6, 2, 30)
            .Cells(56, 6).Value = "(4). 백혈구수 > 12,000/㎣ 또는 < 4,000/㎣ 또는 "
            .Cells(56, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(56, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(56, 6).Font = strFont2

            .AddSpanCell(58, 6, 2, 30)
            .Cells(58, 6).Value = "  immature(band) neutrophils > 10% :"
            .Cells(58, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(58, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(58, 6).Font = strFont2

            .AddSpanCell(56, 37, 2, 2)
            .Cells(56, 37).Value = "유"
            .Cells(56, 37).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(56, 37).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(56, 37).Font = strFont2

            .AddSpanCell(56, 40, 2, 2)
            .Cells(56, 40).Value = "무"
            .Cells(56, 40).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(56, 40).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(56, 40).Font = strFont2

            ' Q24 chooses the filled box for the white-cell item with the same
            ' 1-versus-anything-else test.
            If osepR.Q24 = 1 Then
                .AddSpanCell(56, 39, 2, 1)
                .Cells(56, 39).Value = "▣"
                .Cells(56, 39).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(56, 39).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(56, 39).Font = strFont2

                .AddSpanCell(56, 42, 2, 1)
                .Cells(56, 42).Value = "□"
                .Cells(56, 42).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(56, 42).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(56, 42).Font = strFont2
            Else
                .AddSpanCell(56, 39, 2, 1)
                .Cells(56, 39).Value = "□"
                .Cells(56, 39).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(56, 39).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(56, 39).Font = strFont2

                .AddSpanCell(56, 42, 2, 1)
                .Cells(56, 42).Value = "▣"
                .Cells(56, 42).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(56, 42).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(56, 42).Font = strFont2
            End If

            ' The evaluator line on row 63 reads from left to right: the label at 19–23, a box at
            ' 26 followed by "의사" at 27–30, a box at 31 followed by "간호사" at 32–35, and then the
            ' evaluator's name at 36–40.
            .AddSpanCell(63, 19, 2, 5)
            .Cells(63, 19).Value = "평가자 :"
            .Cells(63, 19).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(63, 19).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(63, 19).Font = strFont2

            .AddSpanCell(63, 27, 2, 4)
            .Cells(63, 27).Value = "의사"
            .Cells(63, 27).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(63, 27).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(63, 27).Font = strFont2

            .AddSpanCell(63, 32, 2, 4)
            .Cells(63, 32).Value = "간호사"
            .Cells(63, 32).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(63, 32).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(63, 32).Font = strFont2

            ' Doctor is trimmed and then compared to the string "1". When it equals "1", the box
            ' at column 31 (beside "간호사") is filled. Any other value, including blank, fills the
            ' box at column 26 (beside "의사"). Both branches write both cells, so exactly one role
            ' is marked.
            If Trim(osepR.Doctor) = "1" Then
                .AddSpanCell(63, 26, 2, 1)
                .Cells(63, 26).Value = "□"
                .Cells(63, 26).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(63, 26).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(63, 26).Font = strFont2

                .AddSpanCell(63, 31, 2, 1)
                .Cells(63, 31).Value = "▣"
                .Cells(63, 31).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(63, 31).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(63, 31).Font = strFont2
            Else
                .AddSpanCell(63, 26, 2, 1)
                .Cells(63, 26).Value = "▣"
                .Cells(63, 26).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(63, 26).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(63, 26).Font = strFont2

                .AddSpanCell(63, 31, 2, 1)
                .Cells(63, 31).Value = "□"
                .Cells(63, 31).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                .Cells(63, 31).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(63, 31).Font = strFont2
            End If

            ' The name span stops at column 40 so that it ends just before the signature span,
            ' which starts at column 41.
            .AddSpanCell(63, 36, 2, 5)
            .Cells(63, 36).Value = Trim(osepR.Tester)
            .Cells(63, 36).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(63, 36).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(63, 36).Font = strFont2

            ' The Stretch style scales the decoded signature to fill its whole merged span,
            ' whatever the image's own size.
            Dim signCell1 As New FarPoint.Win.Spread.CellType.ImageCellType()
            signCell1.Style = FarPoint.Win.RenderStyle.Stretch
            Dim simg As System.Drawing.Image = Nothing
            ' The raw signature bytes come from the record. simg starts as Nothing and is set only
            ' through the EMRSignRead call, so if no image is produced the signature cell receives
            ' Nothing.
            Dim bimg() As Byte = osepR.signFile
            Dim tmpSignLength As String = ""
            Call modLtcDRG.EMRSignRead(bimg, simg, tmpSignLength)

            ' The signature span starts one row above the evaluator line (rows 62–63, columns
            ' 41–43). This lets it sit beside the name at the right end of that line without
            ' overlapping the name span at 36–40.
            .AddSpanCell(62, 41, 2, 3)
            .Cells(62, 41).CellType = signCell1
            .Cells(62, 41).Value = simg

            ' The border is drawn after all content, starting at row 2, column 2, with extents 66
            ' and 47. The title, criteria and evaluator rows all lie inside it, while the row-1
            ' header strip stays above it.
            Call modComSpread.BorderSet(sprList.ActiveSheet, 2, 2, 66, 47, Nothing, True, True, True, True)

        End With

    End Sub

End Class
End Namespace
