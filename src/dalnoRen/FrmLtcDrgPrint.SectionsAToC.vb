Imports cspModComSpread

Namespace dalnoRen
Partial Public Class FrmLtcDrgPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the active sheet of sprList with page one of the patient evaluation printout from one
    ''' emrLtcDrgListRecord, the record type that LtcDRGSave and specifySave fill before saving.
    ''' Rows 0–3 hold the title and the patient line, rows 4–16 section A, rows 18–24 section B and
    ''' rows 26–53 section C, which ends with the 14-row behaviour table and the K-MMSE lines. Every
    ''' position is an absolute row and column, every span lies within columns 1 to 48, and column 0
    ''' is never written. oldlR and AdmissionRecord are only read. The result is the cells, spans,
    ''' fonts, heights and borders left on the sheet.
    ''' </summary>
    Private Sub ldlListFormDisplayPage1(ByVal oldlR As Structures.emrLtcDrgListRecord)
        ' glyph holds the box text for the option about to be placed. Every check-box question on
        ' the page writes through this one variable, one option at a time.
        Dim glyph As String
        Dim fontB09 As Font
        Dim fontN09 As Font

        ' q takes each separator column from the fixed array {14, 18, 22, 26} in the border step
        ' after the behaviour table. It has no other use in this method.
        Dim q As Integer
        ' rowX walks rows 36 to 50, the header and item rows of the behaviour table, with one
        ' BorderSet call per row.
        Dim rowX As Integer

        ' rowNum is the sheet row of each symptom, 37 to 50. It goes straight into AddSpanCell and
        ' Cells as the row index.
        Dim rowNum As Long
        ' colCnt is the symptom number used to index BehaviorSymptomFrequencies. After each
        ' increment it equals rowNum − 36, so row 37 gives 1 and row 50 gives 14.
        Dim colCnt As Long

        ' fontB09 is used for labels and the √ marks, fontN09 for values and option text. Each
        ' instance is shared by every cell that uses it, while the title and section headings get
        ' their own Font objects.
        fontB09 = New Font("돋움", 9, FontStyle.Bold)
        ' Both shared fonts use the 9-point 돋움 face and differ only in weight. The section
        ' headings use 11 points and the title 24, each with its own instance.
        fontN09 = New Font("돋움", 9, FontStyle.Regular)

        ' The BorderSet calls inside this block receive sprList.ActiveSheet again rather than the
        ' With target. The two are the same sheet only as long as the active sheet is not switched
        ' while the page is being built.
        With sprList.ActiveSheet

            ' AddSpanCell takes row, column, row count and column count. Here it merges rows 0–1
            ' across columns 1–48, the full width that every section heading also uses.
            .AddSpanCell(0, 1, 2, 48)
            ' Value, alignment and font are all set on (0, 1), the anchor cell of the merged 2 ×
            ' 48 block. The spaces between the characters are part of the stored title text.
            .Cells(0, 1).Value = "환 자 평 가 표"
            .Cells(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            ' The title is centred both ways across the merged block, whereas the section headings
            ' further down are left-aligned.
            .Cells(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            ' Unlike fontB09 and fontN09, this 24-point bold underlined font is a fresh instance
            ' used by this cell only.
            .Cells(0, 1).Font = New Font("돋움", 24, FontStyle.Bold Or FontStyle.Underline)

            ' The three calls place the chart number joined to Yuhyung with "-", the room label,
            ' and the formatted bsCode side by side on row 2, starting at columns 1, 7 and 10. If
            ' a width changes, keep them from overlapping.
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 2, 1, 1, 5, AdmissionRecord.Chart & "-" & oldlR.Yuhyung, Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Left, FarPoint.Win.Spread.CellVerticalAlignment.Center)
            ' Arguments 2, 7, 1, 3 give row 2, a start at column 7, one row and three columns, so
            ' the label covers columns 7–9. It ends just before the bsCode span at column 10, and
            ' the chart span (columns 1–5) leaves column 6 empty between the two.
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 2, 7, 1, 3, "병실 :", Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center)
            ' The mask has 3 + 4 + 2 = 9 digit places. CStr makes the result text before it is
            ' placed.
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 2, 10, 1, 5, CStr(modLtcDRG.vbFormat(AdmissionRecord.bsCode, "000-0000-00")), Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Left, FarPoint.Win.Spread.CellVerticalAlignment.Center)


            ' Row 3 is a single full-width row spanning columns 1–48, like the title above it.
            .AddSpanCell(3, 1, 1, 48)
            ' The "*" in later labels (혈압, 혼수, 섬망, 행동증상, K-MMSE) marks the items this note refers
            ' to. The code fills them like any other item.
            .Cells(3, 1).Value = " '*' 표시가 있는 항목은 반드시 의무기록에 근거하여 기재"
            .Cells(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            ' The note uses the regular 9-point font, not the bold label font or a heading font.
            .Cells(3, 1).Font = fontN09


            ' Section A's heading takes rows 4 and 5. Row 6 is never written, which leaves a blank
            ' row before the first items at row 7.
            .AddSpanCell(4, 1, 2, 48)
            .Cells(4, 1).Value = " A. 일 반 사 항"
            .Cells(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            ' This 11-point bold heading font is created here for this cell alone. Sections B and
            ' C each create their own instance with the same settings.
            .Cells(4, 1).Font = New Font("돋움", 11, FontStyle.Bold)
            ' The box must match the heading span above, rows 4–5 and columns 1–48. If the
            ' heading's height or width changes, change both. Sections B and C repeat this
            ' pairing.
            Call modComSpread.BorderSet(sprList.ActiveSheet, 4, 1, 5, 48, New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.SolidThinLine, Color.Black), True, True, True, True)


            ' Row 7 holds four label–value pairs laid out edge to edge. Labels cover columns 1–5,
            ' 12–17, 26–29 and 37–41, values cover 6–11, 18–25, 30–35 and 42–47, and column 36 is
            ' the only gap. Widening any span means shifting every span after it.
            .AddSpanCell(7, 1, 1, 5)
            .Cells(7, 1).Value = "1. 환자성명 :"
            .Cells(7, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(7, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            ' This first label is left-aligned like the question labels below. The three later
            ' labels on the row are right-aligned, so their text ends next to the value span that
            ' follows.
            .Cells(7, 1).Font = fontB09

            .AddSpanCell(7, 6, 1, 6)
            ' The name is printed trimmed with no mask. An empty Suname leaves the value cell
            ' blank while the label still prints.
            .Cells(7, 6).Value = Trim(oldlR.Suname)
            .Cells(7, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(7, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            ' Values use the regular font and labels the bold one. That split holds for every
            ' label–value pair on the page.
            .Cells(7, 6).Font = fontN09

            .AddSpanCell(7, 12, 1, 6)
            .Cells(7, 12).Value = "2. 주민등록번호 :"
            .Cells(7, 12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(7, 12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            ' As with the other right-aligned labels on this row, the text ends at column 17, the
            ' last column of its span, directly before the resident number value.
            .Cells(7, 12).Font = fontB09

            .AddSpanCell(7, 18, 1, 8)
            ' The mask has 6 + 7 = 13 digit places, split by a hyphen.
            .Cells(7, 18).Value = modLtcDRG.vbFormat(oldlR.Jumin, "000000-0000000")
            ' The masked number is left-aligned in its 8-column span (18–25), the widest value
            ' span on row 7.
            .Cells(7, 18).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(7, 18).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(7, 18).Font = fontN09

            .AddSpanCell(7, 26, 1, 4)
            .Cells(7, 26).Value = "3. 입원일 :"
            .Cells(7, 26).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(7, 26).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(7, 26).Font = fontB09

            ' SaveReady copies Fibymd into Etc2 before a record is saved, so the date printed
            ' under 입원일 is that copied value. Its span is 6 columns (30–35), one column narrower
            ' than the span used for Ymd on row 9.
            .AddSpanCell(7, 30, 1, 6)
            ' Etc2 is printed under the "3. 입원일" label. The mask has 4 + 2 + 2 = 8 digit places
            ' for year, month and day, and the same mask is used for Startymd, Ymd and KmmseTestDate.
            .Cells(7, 30).Value = modLtcDRG.vbFormat(oldlR.Etc2, "0000년 00월 00일")
            .Cells(7, 30).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(7, 30).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(7, 30).Font = fontN09

            .AddSpanCell(7, 37, 1, 5)
            ' The 요양개시일 label spans columns 37–41 and is right-aligned against the Startymd value
            ' at 42–47.
            .Cells(7, 37).Value = "4. 요양개시일 :"
            .Cells(7, 37).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(7, 37).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(7, 37).Font = fontB09

            .AddSpanCell(7, 42, 1, 6)
            ' Startymd is held as yyyyMMdd text. specifySave compares it with "20191101" as a
            ' string, which orders dates correctly only while every value has eight digits:
            ' "20191031" sorts before "20191101". The same eight digits fill the places of this
            ' mask.
            .Cells(7, 42).Value = modLtcDRG.vbFormat(oldlR.Startymd, "0000년 00월 00일")
            .Cells(7, 42).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(7, 42).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(7, 42).Font = fontN09


            .AddSpanCell(8, 1, 1, 5)
            ' Item 5 puts its three options on row 8. The boxes are at columns 7, 14 and 25, each
            ' followed by its text span: 8–12, 15–23 and 26–38.
            .Cells(8, 1).Value = "5. 평가구분 :"
            .Cells(8, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(8, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(8, 1).Font = fontB09

            ' glyph holds one box, □ or ▣, at a time and is reset to the empty box before every
            ' test. Without a reset, a checked ▣ from the previous option would carry into the
            ' next cell.
            glyph = "□"
            ' The stored code is compared as text after Trim, so " 1" matches but "01" does not.
            ' VB's Trim turns Nothing into an empty string, so a missing value leaves every box
            ' empty instead of throwing. Only one field is tested per question, so at most one box
            ' ends up checked. Every check-box question below follows this pattern.
            If Trim(oldlR.Gubun) = "1" Then glyph = "▣"

            ' Each box is a 1 × 1 span, so this AddSpanCell merges nothing and the box occupies
            ' column 7 alone.
            .AddSpanCell(8, 7, 1, 1)
            ' Worked example: Gubun " 1 " trims to "1", so this box shows ▣ while the boxes at
            ' columns 14 and 25 show □.
            .Cells(8, 7).Value = glyph
            .Cells(8, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(8, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(8, 7).Font = fontN09

            .AddSpanCell(8, 8, 1, 5)
            ' Every option text starts with the code that checks its box. "1. 입원평가" belongs to
            ' Gubun "1", and the same numbering holds for every question on the page.
            .Cells(8, 8).Value = "1. 입원평가"
            .Cells(8, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(8, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(8, 8).Font = fontN09

            glyph = "□"
            ' A Gubun of "2" checks only the column 14 box, because glyph was reset to □ just
            ' above and the column 7 cell already holds its own value.
            If Trim(oldlR.Gubun) = "2" Then glyph = "▣"

            .AddSpanCell(8, 14, 1, 1)
            .Cells(8, 14).Value = glyph
            .Cells(8, 14).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(8, 14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(8, 14).Font = fontN09

            .AddSpanCell(8, 15, 1, 9)
            ' This text spans columns 15–23 and ends one column before the third box at 25.
            .Cells(8, 15).Value = "2. 계속 입원 중인 환자 평가"
            .Cells(8, 15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(8, 15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(8, 15).Font = fontN09

            glyph = "□"
            ' Gubun "3" is the last option. Any other value, such as "4" or "", leaves all three
            ' boxes on row 8 as □.
            If Trim(oldlR.Gubun) = "3" Then glyph = "▣"

            .AddSpanCell(8, 25, 1, 1)
            .Cells(8, 25).Value = glyph
            .Cells(8, 25).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(8, 25).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(8, 25).Font = fontN09

            .AddSpanCell(8, 26, 1, 13)
            ' At 13 columns (26–38), this is the widest option text on row 8.
            .Cells(8, 26).Value = "3. 이전 환자평가표를 적용하는 경우"
            .Cells(8, 26).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(8, 26).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(8, 26).Font = fontN09

            ' Row 9 holds only the 작성일 label and value. Nothing else is placed on that row.
            .AddSpanCell(9, 1, 1, 5)
            .Cells(9, 1).Value = "6. 작성일 :"
            .Cells(9, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(9, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(9, 1).Font = fontB09

            .AddSpanCell(9, 6, 1, 7)
            ' SaveReady builds Ymd with Format(dtpYmd.Value, "yyyyMMdd"), which gives exactly the
            ' eight digits this mask has places for. The value spans columns 6–12.
            .Cells(9, 6).Value = modLtcDRG.vbFormat(oldlR.Ymd, "0000년 00월 00일")
            .Cells(9, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(9, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(9, 6).Font = fontN09


            ' Item 7's question fills the whole of row 10, and its options sit below it on rows 11
            ' and 12.
            .AddSpanCell(10, 1, 1, 48)
            ' The admission-only restriction is printed text only. Stay is checked from whatever
            ' it holds, whatever Gubun is, and the same holds for EducationLevelCode under item 8.
            .Cells(10, 1).Value = "7. 입원 1개월전에 주로 살던 곳 ( 5. 평가구분중 입원 평가인 경우만 체크 )"
            .Cells(10, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(10, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            ' Full-width question labels such as this one use the bold font, just as the short
            ' labels do.
            .Cells(10, 1).Font = fontB09

            glyph = "□"
            ' Stay codes "1"–"7" are spread over two rows: "1" and "2" on row 11, "3" to "7" on
            ' row 12.
            If Trim(oldlR.Stay) = "1" Then glyph = "▣"

            ' Row 11 splits into two halves: a box at column 2 with text at 3–24, and a box at
            ' column 25 with text at 26–47.
            .AddSpanCell(11, 2, 1, 1)
            .Cells(11, 2).Value = glyph
            .Cells(11, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(11, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(11, 2).Font = fontN09

            .AddSpanCell(11, 3, 1, 22)
            ' Options 1 and 2 differ only in 받으면서 and 받지 않으면서. Stay "1" checks the left box and
            ' "2" the right one.
            .Cells(11, 3).Value = "1. 집에거주(재가장기요양서비스/가정간호/방문간호를 받으면서)"
            .Cells(11, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(11, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(11, 3).Font = fontN09

            glyph = "□"
            If Trim(oldlR.Stay) = "2" Then glyph = "▣"

            ' The second box at column 25 lines up with the column 25 boxes on row 12 below.
            .AddSpanCell(11, 25, 1, 1)
            .Cells(11, 25).Value = glyph
            .Cells(11, 25).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(11, 25).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(11, 25).Font = fontN09

            .AddSpanCell(11, 26, 1, 22)
            .Cells(11, 26).Value = "2. 집에거주(재가장기요양서비스/가정간호/방문간호를 받지 않으면서)"
            .Cells(11, 26).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(11, 26).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(11, 26).Font = fontN09

            glyph = "□"
            If Trim(oldlR.Stay) = "3" Then glyph = "▣"

            ' Row 12 holds five options. Their boxes are at columns 2, 11, 18, 25 and 35, with
            ' text spans 3–10, 12–17, 19–24, 26–34 and 36–40. The boxes at 2 and 25 line up with
            ' the two boxes on row 11.
            .AddSpanCell(12, 2, 1, 1)
            .Cells(12, 2).Value = glyph
            .Cells(12, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(12, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(12, 2).Font = fontN09

            .AddSpanCell(12, 3, 1, 8)
            .Cells(12, 3).Value = "3. 요양시설/그룹홈"
            .Cells(12, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(12, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(12, 3).Font = fontN09

            glyph = "□"
            If Trim(oldlR.Stay) = "4" Then glyph = "▣"

            ' Stay "4" is the second option on row 12. Its text at 12–17 starts right after the
            ' box at column 11.
            .AddSpanCell(12, 11, 1, 1)
            .Cells(12, 11).Value = glyph
            .Cells(12, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(12, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(12, 11).Font = fontN09

            .AddSpanCell(12, 12, 1, 6)
            .Cells(12, 12).Value = "4. 급성기 병원"
            .Cells(12, 12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(12, 12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(12, 12).Font = fontN09

            glyph = "□"
            If Trim(oldlR.Stay) = "5" Then glyph = "▣"

            ' Stay "5" uses the box at column 18, with text at 19–24.
            .AddSpanCell(12, 18, 1, 1)
            .Cells(12, 18).Value = glyph
            .Cells(12, 18).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(12, 18).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(12, 18).Font = fontN09

            .AddSpanCell(12, 19, 1, 6)
            .Cells(12, 19).Value = "5. 요양병원"
            .Cells(12, 19).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(12, 19).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(12, 19).Font = fontN09

            glyph = "□"
            If Trim(oldlR.Stay) = "6" Then glyph = "▣"

            ' Stay "6" uses the column 25 box, the same column as the second box on row 11.
            .AddSpanCell(12, 25, 1, 1)
            .Cells(12, 25).Value = glyph
            .Cells(12, 25).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(12, 25).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(12, 25).Font = fontN09

            .AddSpanCell(12, 26, 1, 9)
            .Cells(12, 26).Value = "6. 정신병원/정신시설"
            .Cells(12, 26).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(12, 26).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(12, 26).Font = fontN09

            glyph = "□"
            If Trim(oldlR.Stay) = "7" Then glyph = "▣"

            ' Stay "7" is the last box at column 35. A Stay outside "1" to "7" leaves all seven
            ' boxes on rows 11 and 12 as □.
            .AddSpanCell(12, 35, 1, 1)
            .Cells(12, 35).Value = glyph
            .Cells(12, 35).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(12, 35).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(12, 35).Font = fontN09

            .AddSpanCell(12, 36, 1, 5)
            ' "7. 기타" has no free-text cell beside it, so the printout shows only whether the box
            ' is checked.
            .Cells(12, 36).Value = "7. 기타"
            .Cells(12, 36).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(12, 36).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(12, 36).Font = fontN09


            ' Item 8 follows the same layout as item 7: a full-width bold question row, then its
            ' options on the next row.
            .AddSpanCell(13, 1, 1, 48)
            .Cells(13, 1).Value = "8. 교육수준 ( 5. 평가구분중 입원 평가인 경우만 체크 )"
            .Cells(13, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(13, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(13, 1).Font = fontB09


            glyph = "□"
            ' EducationLevelCode codes "1"–"6" all sit on row 14, with "6" as the 확인불가 box.
            If Trim(oldlR.EducationLevelCode) = "1" Then glyph = "▣"

            ' The row 14 boxes are at columns 2, 7, 13, 19, 25 and 33. Each text span starts one
            ' column after its box and ends just before the next box: 3–6, 8–12, 14–18, 20–24,
            ' 26–32 and 34–40.
            .AddSpanCell(14, 2, 1, 1)
            .Cells(14, 2).Value = glyph
            .Cells(14, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(14, 2).Font = fontN09

            .AddSpanCell(14, 3, 1, 4)
            .Cells(14, 3).Value = "1. 무학"
            .Cells(14, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(14, 3).Font = fontN09

            glyph = "□"
            If Trim(oldlR.EducationLevelCode) = "2" Then glyph = "▣"

            ' EducationLevelCode "2" checks this column 7 box. Its text at 8–12 ends one column
            ' before the next box at 13.
            .AddSpanCell(14, 7, 1, 1)
            .Cells(14, 7).Value = glyph
            .Cells(14, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(14, 7).Font = fontN09

            .AddSpanCell(14, 8, 1, 5)
            .Cells(14, 8).Value = "2. 초졸(퇴)"
            .Cells(14, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(14, 8).Font = fontN09

            glyph = "□"
            If Trim(oldlR.EducationLevelCode) = "3" Then glyph = "▣"

            .AddSpanCell(14, 13, 1, 1)
            .Cells(14, 13).Value = glyph
            .Cells(14, 13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(14, 13).Font = fontN09

            .AddSpanCell(14, 14, 1, 5)
            .Cells(14, 14).Value = "3. 중졸(퇴)"
            .Cells(14, 14).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(14, 14).Font = fontN09

            glyph = "□"
            If Trim(oldlR.EducationLevelCode) = "4" Then glyph = "▣"

            .AddSpanCell(14, 19, 1, 1)
            .Cells(14, 19).Value = glyph
            .Cells(14, 19).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 19).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(14, 19).Font = fontN09

            .AddSpanCell(14, 20, 1, 5)
            .Cells(14, 20).Value = "4. 고졸(퇴)"
            .Cells(14, 20).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 20).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(14, 20).Font = fontN09

            glyph = "□"
            If Trim(oldlR.EducationLevelCode) = "5" Then glyph = "▣"

            .AddSpanCell(14, 25, 1, 1)
            .Cells(14, 25).Value = glyph
            .Cells(14, 25).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 25).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(14, 25).Font = fontN09

            .AddSpanCell(14, 26, 1, 7)
            .Cells(14, 26).Value = "5. 대졸(퇴) 이상"
            .Cells(14, 26).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 26).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(14, 26).Font = fontN09

            glyph = "□"
            If Trim(oldlR.EducationLevelCode) = "6" Then glyph = "▣"

            ' The sixth box at column 33 follows a 7-column text (26–32), two columns wider than
            ' the spans for codes 2 to 4.
            .AddSpanCell(14, 33, 1, 1)
            .Cells(14, 33).Value = glyph
            .Cells(14, 33).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 33).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(14, 33).Font = fontN09

            .AddSpanCell(14, 34, 1, 7)
            ' 확인불가 is code "6" here, but code "2" in C1. Each question numbers its options
            ' separately, and the test must use that question's own code.
            .Cells(14, 34).Value = "6. 확인불가"
            .Cells(14, 34).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 34).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(14, 34).Font = fontN09

            '9. 혈압*
            .Rows(15).Height = 0

            ' Row 15 is set to zero height just above, so it stays in the grid but takes no space.
            ' The blood pressure line therefore prints directly under the education row, while the
            ' row numbers below still count row 15.
            .AddSpanCell(16, 1, 1, 4)
            ' Item 9 is laid out as separate cells: the label at 1–4, "(" at 5, BPHigh at 6–7, "/"
            ' at 8, BPLow at 9–10, ")" at 11 and mmHg at 12–14.
            .Cells(16, 1).Value = "9. 혈압* :"
            .Cells(16, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(16, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(16, 1).Font = fontB09

            .AddSpanCell(16, 5, 1, 1)
            .Cells(16, 5).Value = "("
            .Cells(16, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(16, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(16, 5).Font = fontN09

            .AddSpanCell(16, 6, 1, 2)
            ' BPHigh and BPLow are placed as trimmed text without any numeric check, between the
            ' fixed "(", "/" and ")" cells. When both are empty, only the brackets, the slash and
            ' "mmHg" print.
            .Cells(16, 6).Value = Trim(oldlR.BPHigh)
            ' Each reading is centred in a 2-column span. A longer value is still placed as it is,
            ' with no shortening.
            .Cells(16, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(16, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(16, 6).Font = fontN09

            .AddSpanCell(16, 8, 1, 1)
            .Cells(16, 8).Value = "/"
            ' With only BPHigh filled, the page shows that value, the slash and an empty second
            ' value cell between the brackets.
            .Cells(16, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(16, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(16, 8).Font = fontN09

            .AddSpanCell(16, 9, 1, 2)
            .Cells(16, 9).Value = Trim(oldlR.BPLow)
            .Cells(16, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(16, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(16, 9).Font = fontN09

            .AddSpanCell(16, 11, 1, 1)
            .Cells(16, 11).Value = ")"
            .Cells(16, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(16, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(16, 11).Font = fontN09

            ' mmHg spans columns 12–14 and is the last cell on row 16.
            .AddSpanCell(16, 12, 1, 3)
            .Cells(16, 12).Value = "mmHg"
            .Cells(16, 12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(16, 12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(16, 12).Font = fontN09

            ' Section B's heading uses rows 18 and 19. Row 17 is never written and serves as the
            ' gap after the blood pressure line.
            .AddSpanCell(18, 1, 2, 48)
            .Cells(18, 1).Value = "B. 의 식 상 태"
            .Cells(18, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(18, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(18, 1).Font = New Font("돋움", 11, FontStyle.Bold)
            Call modComSpread.BorderSet(sprList.ActiveSheet, 18, 1, 19, 48, New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.SolidThinLine, Color.Black), True, True, True, True)


            ' The 혼수 label spans columns 1–4, and its boxes follow on the same row at columns 5
            ' and 11.
            .AddSpanCell(21, 1, 1, 4)
            .Cells(21, 1).Value = "1. 혼수*"
            .Cells(21, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(21, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(21, 1).Font = fontB09

            glyph = "□"
            ' The 혼수 answer is read from ComaCode: "0" checks 아니오 and "1" checks 예.
            If Trim(oldlR.ComaCode) = "0" Then glyph = "▣"

            ' Worked example: a ComaCode of "1" leaves this column 5 box as □ and checks the box
            ' at column 11.
            .AddSpanCell(21, 5, 1, 1)
            .Cells(21, 5).Value = glyph
            .Cells(21, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(21, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(21, 5).Font = fontN09

            .AddSpanCell(21, 6, 1, 5)
            .Cells(21, 6).Value = "0. 아니오"
            ' 아니오 is code "0" and 예 is code "1". The same order, with the 아니오 box on the left, is
            ' used for C4 and C6a.
            .Cells(21, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(21, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(21, 6).Font = fontN09

            glyph = "□"
            If Trim(oldlR.ComaCode) = "1" Then glyph = "▣"

            .AddSpanCell(21, 11, 1, 1)
            .Cells(21, 11).Value = glyph
            .Cells(21, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(21, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(21, 11).Font = fontN09

            ' The 예 text spans columns 12–14, so the guidance text can start at column 15.
            .AddSpanCell(21, 12, 1, 3)
            .Cells(21, 12).Value = "1. 예"
            .Cells(21, 12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(21, 12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(21, 12).Font = fontN09

            ' The guidance spans columns 15–34 on the same row as the 혼수 options.
            .AddSpanCell(21, 15, 1, 20)
            ' The skip to section D is printed guidance only. Every later question on this page is
            ' filled regardless of the ComaCode answer.
            .Cells(21, 15).Value = "(☞ '예'라고 답한경우 'D. 신체적 기능영역'으로 넘어감)"
            .Cells(21, 15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(21, 15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(21, 15).Font = fontN09

            ' The 섬망 label sits alone on row 22. Unlike 혼수, its options go on the rows below.
            .AddSpanCell(22, 1, 1, 4)
            .Cells(22, 1).Value = "2. 섬망*"
            .Cells(22, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(22, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(22, 1).Font = fontB09

            glyph = "□"
            ' DeliriumCode codes run "0"–"2". The label sits on row 22 and the boxes on rows 23 and
            ' 24, with "2" alone on row 24 because its text spans 40 columns.
            If Trim(oldlR.DeliriumCode) = "0" Then glyph = "▣"

            ' Rows 23 and 24 reuse the two-column layout of item 7 in section A: boxes at columns
            ' 2 and 25, each followed by a 22-wide text span.
            .AddSpanCell(23, 2, 1, 1)
            .Cells(23, 2).Value = glyph
            .Cells(23, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(23, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(23, 2).Font = fontN09

            .AddSpanCell(23, 3, 1, 22)
            .Cells(23, 3).Value = "0. 섬망의 증상이 전혀 나타나지 않음"
            .Cells(23, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(23, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(23, 3).Font = fontN09

            glyph = "□"
            If Trim(oldlR.DeliriumCode) = "1" Then glyph = "▣"

            ' DeliriumCode "1" checks this box at column 25 on row 23, with its text at 26–47.
            .AddSpanCell(23, 25, 1, 1)
            .Cells(23, 25).Value = glyph
            .Cells(23, 25).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(23, 25).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(23, 25).Font = fontN09

            .AddSpanCell(23, 26, 1, 22)
            .Cells(23, 26).Value = "1. 섬망의 증상이 있으나, 지난 7일 이전에 발생"
            .Cells(23, 26).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(23, 26).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(23, 26).Font = fontN09

            glyph = "□"
            If Trim(oldlR.DeliriumCode) = "2" Then glyph = "▣"

            .AddSpanCell(24, 2, 1, 1)
            .Cells(24, 2).Value = glyph
            .Cells(24, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(24, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(24, 2).Font = fontN09

            ' This 40-column span covers columns 3–42 (3 + 40 − 1 = 42). On row 23 it would run
            ' over the box at column 25, so option 2 gets a row of its own.
            .AddSpanCell(24, 3, 1, 40)
            .Cells(24, 3).Value = "2. 섬망의 증상이 있으나, 지난 7일 이내에 발생하였거나 악화되고 있음"
            .Cells(24, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(24, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(24, 3).Font = fontN09


            ' Section C's heading takes rows 26 and 27. Row 25 is the blank row before it, and row
            ' 28 is left blank before C1 at row 29.
            .AddSpanCell(26, 1, 2, 48)
            .Cells(26, 1).Value = " C. 인 지 기 능"
            .Cells(26, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(26, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(26, 1).Font = New Font("돋움", 11, FontStyle.Bold)
            Call modComSpread.BorderSet(sprList.ActiveSheet, 26, 1, 27, 48, New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.SolidThinLine, Color.Black), True, True, True, True)


            ' Row 29 holds the 단기기억력 label (1–6) and its three boxes at columns 7, 12 and 18, with
            ' text at 8–10, 13–17 and 19–23. Column 11 is left empty.
            .AddSpanCell(29, 1, 1, 6)
            .Cells(29, 1).Value = "1. 단기기억력"
            .Cells(29, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(29, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(29, 1).Font = fontB09

            glyph = "□"
            ' ShortTermMemoryCode codes "0"–"2" all sit on row 29.
            If Trim(oldlR.ShortTermMemoryCode) = "0" Then glyph = "▣"

            ' ShortTermMemoryCode "0" checks this box at column 7, directly after the 6-column
            ' label.
            .AddSpanCell(29, 7, 1, 1)
            .Cells(29, 7).Value = glyph
            .Cells(29, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(29, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(29, 7).Font = fontN09

            .AddSpanCell(29, 8, 1, 3)
            .Cells(29, 8).Value = "0. 정상"
            .Cells(29, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(29, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(29, 8).Font = fontN09

            glyph = "□"
            If Trim(oldlR.ShortTermMemoryCode) = "1" Then glyph = "▣"

            .AddSpanCell(29, 12, 1, 1)
            .Cells(29, 12).Value = glyph
            .Cells(29, 12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(29, 12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(29, 12).Font = fontN09

            .AddSpanCell(29, 13, 1, 5)
            .Cells(29, 13).Value = "1. 이상있음"
            .Cells(29, 13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(29, 13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(29, 13).Font = fontN09

            glyph = "□"
            If Trim(oldlR.ShortTermMemoryCode) = "2" Then glyph = "▣"

            .AddSpanCell(29, 18, 1, 1)
            .Cells(29, 18).Value = glyph
            .Cells(29, 18).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(29, 18).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(29, 18).Font = fontN09

            .AddSpanCell(29, 19, 1, 5)
            ' Code "2" means 확인불가 for this question, while the same text is code "6" in section A
            ' item 8.
            .Cells(29, 19).Value = "2. 확인불가"
            .Cells(29, 19).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(29, 19).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(29, 19).Font = fontN09

            ' Item C2's question fills the whole of row 30, like items 7 and 8 in section A.
            .AddSpanCell(30, 1, 1, 48)
            .Cells(30, 1).Value = "2. 일상 생활사에 관해 의사결정을 할 수 있는 인식기술"
            .Cells(30, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(30, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(30, 1).Font = fontB09

            glyph = "□"
            ' DecisionMakingCode codes run "0"–"3", two per row, with boxes at columns 2 and 25: "0"
            ' and "1" on row 31, "2" and "3" on row 32.
            If Trim(oldlR.DecisionMakingCode) = "0" Then glyph = "▣"

            ' Worked example: a DecisionMakingCode of "2" checks only the box at row 32, column 2,
            ' and the other three boxes stay □.
            .AddSpanCell(31, 2, 1, 1)
            .Cells(31, 2).Value = glyph
            .Cells(31, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(31, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(31, 2).Font = fontN09

            .AddSpanCell(31, 3, 1, 22)
            .Cells(31, 3).Value = "0. 스스로 일관성 있고 합리적인 의사결정을 함"
            .Cells(31, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(31, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(31, 3).Font = fontN09

            glyph = "□"
            If Trim(oldlR.DecisionMakingCode) = "1" Then glyph = "▣"

            ' Code "1" checks this box at column 25 on row 31, the same column as the code "3" box
            ' on row 32.
            .AddSpanCell(31, 25, 1, 1)
            .Cells(31, 25).Value = glyph
            .Cells(31, 25).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(31, 25).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(31, 25).Font = fontN09

            .AddSpanCell(31, 26, 1, 22)
            .Cells(31, 26).Value = "1. 새로운 상황에서만 의사결정의 어려움이 있음"
            .Cells(31, 26).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(31, 26).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(31, 26).Font = fontN09

            glyph = "□"
            If Trim(oldlR.DecisionMakingCode) = "2" Then glyph = "▣"

            .AddSpanCell(32, 2, 1, 1)
            .Cells(32, 2).Value = glyph
            .Cells(32, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(32, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(32, 2).Font = fontN09

            .AddSpanCell(32, 3, 1, 22)
            .Cells(32, 3).Value = "2. 인식기술이 다소 손상됨"
            .Cells(32, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(32, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(32, 3).Font = fontN09

            glyph = "□"
            If Trim(oldlR.DecisionMakingCode) = "3" Then glyph = "▣"

            ' Code "3" is the last box. A value outside "0" to "3" leaves all four boxes on rows
            ' 31 and 32 empty.
            .AddSpanCell(32, 25, 1, 1)
            .Cells(32, 25).Value = glyph
            .Cells(32, 25).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(32, 25).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(32, 25).Font = fontN09

            .AddSpanCell(32, 26, 1, 22)
            .Cells(32, 26).Value = "3. 인식기술이 심하게 손상됨"
            .Cells(32, 26).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(32, 26).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(32, 26).Font = fontN09


            ' Row 33 holds the label (1–8) and four boxes at columns 9, 15, 23 and 31, with text
            ' spans 10–14, 16–22, 24–30 and 32–42.
            .AddSpanCell(33, 1, 1, 8)
            .Cells(33, 1).Value = "3. 이해시키는 능력"
            .Cells(33, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(33, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(33, 1).Font = fontB09

            glyph = "□"
            ' MakeUnderstoodCode codes "0"–"3" all sit on row 33.
            If Trim(oldlR.MakeUnderstoodCode) = "0" Then glyph = "▣"

            ' MakeUnderstoodCode "0" checks this box at column 9, right after the 8-column label.
            .AddSpanCell(33, 9, 1, 1)
            .Cells(33, 9).Value = glyph
            .Cells(33, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(33, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(33, 9).Font = fontN09

            .AddSpanCell(33, 10, 1, 5)
            .Cells(33, 10).Value = "0. 이해시킴"
            .Cells(33, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(33, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(33, 10).Font = fontN09

            glyph = "□"
            If Trim(oldlR.MakeUnderstoodCode) = "1" Then glyph = "▣"

            .AddSpanCell(33, 15, 1, 1)
            .Cells(33, 15).Value = glyph
            .Cells(33, 15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(33, 15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(33, 15).Font = fontN09

            .AddSpanCell(33, 16, 1, 7)
            .Cells(33, 16).Value = "1. 대부분 이해시킴"
            .Cells(33, 16).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(33, 16).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(33, 16).Font = fontN09

            glyph = "□"
            If Trim(oldlR.MakeUnderstoodCode) = "2" Then glyph = "▣"

            .AddSpanCell(33, 23, 1, 1)
            .Cells(33, 23).Value = glyph
            .Cells(33, 23).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(33, 23).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(33, 23).Font = fontN09

            .AddSpanCell(33, 24, 1, 7)
            .Cells(33, 24).Value = "2. 가끔 이해시킴"
            .Cells(33, 24).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(33, 24).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(33, 24).Font = fontN09

            glyph = "□"
            If Trim(oldlR.MakeUnderstoodCode) = "3" Then glyph = "▣"

            ' The last box at column 31 is followed by the 11-column text at 32–42, the widest on
            ' row 33.
            .AddSpanCell(33, 31, 1, 1)
            .Cells(33, 31).Value = glyph
            .Cells(33, 31).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(33, 31).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(33, 31).Font = fontN09

            .AddSpanCell(33, 32, 1, 11)
            .Cells(33, 32).Value = "3. 거의/전혀 이해시키지 못함"
            .Cells(33, 32).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(33, 32).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(33, 32).Font = fontN09


            ' The C4 label is 12 columns wide (1–12), so its boxes start at columns 13 and 19,
            ' with text at 14–18 and 20–22.
            .AddSpanCell(34, 1, 1, 12)
            .Cells(34, 1).Value = "4. 말로 의사표현을 할 수 있음"
            .Cells(34, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(34, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(34, 1).Font = fontB09

            glyph = "□"
            ' VerbalExpressionCode has two codes: "0" for 아니오 and "1" for 예.
            If Trim(oldlR.VerbalExpressionCode) = "0" Then glyph = "▣"

            ' VerbalExpressionCode "0" checks this box at column 13, and "1" the box at column 19.
            .AddSpanCell(34, 13, 1, 1)
            .Cells(34, 13).Value = glyph
            .Cells(34, 13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(34, 13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(34, 13).Font = fontN09

            .AddSpanCell(34, 14, 1, 5)
            .Cells(34, 14).Value = "0. 아니오"
            .Cells(34, 14).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(34, 14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(34, 14).Font = fontN09

            glyph = "□"
            If Trim(oldlR.VerbalExpressionCode) = "1" Then glyph = "▣"

            .AddSpanCell(34, 19, 1, 1)
            .Cells(34, 19).Value = glyph
            .Cells(34, 19).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(34, 19).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(34, 19).Font = fontN09

            .AddSpanCell(34, 20, 1, 3)
            .Cells(34, 20).Value = "1. 예"
            .Cells(34, 20).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(34, 20).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(34, 20).Font = fontN09


            ' The C5 title on row 35 sits directly above the table header at row 36, with no blank
            ' row between them.
            .AddSpanCell(35, 1, 1, 48)
            .Cells(35, 1).Value = "5. 행동증상(문제행동)의 빈도* (해당칸에 '√' 표시)"
            .Cells(35, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(35, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(35, 1).Font = fontB09


            ' Only the table header row gets an explicit height of 30; the item rows keep the
            ' sheet default.
            .Rows(36).Height = 30

            ' The header cells set the table's columns: 항목 at 1–14, then 없음 at 15–18, 가끔 at 19–22,
            ' 자주 at 23–26 and 매우자주 at 27–30. The loop below maps codes "0", "1", "2" and "3" to
            ' these four columns in that order.
            .AddSpanCell(36, 1, 1, 14)
            .Cells(36, 1).Value = "항 목"
            .Cells(36, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(36, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(36, 1).Font = fontN09

            ' 없음 is the column for code "0". Its span, 15–18, is matched by the first AddSpanCell
            ' in each pass of the loop.
            .AddSpanCell(36, 15, 1, 4)
            .Cells(36, 15).Value = "없 음"
            .Cells(36, 15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(36, 15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(36, 15).Font = fontN09

            .AddSpanCell(36, 19, 1, 4)
            .Cells(36, 19).Value = "가 끔"
            .Cells(36, 19).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(36, 19).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(36, 19).Font = fontN09

            .AddSpanCell(36, 23, 1, 4)
            .Cells(36, 23).Value = "자 주"
            .Cells(36, 23).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(36, 23).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(36, 23).Font = fontN09

            .AddSpanCell(36, 27, 1, 4)
            .Cells(36, 27).Value = "매우자주"
            .Cells(36, 27).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(36, 27).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(36, 27).Font = fontN09

            ' The labels a to n on rows 37–50 must stay in the order of BehaviorSymptomFrequencies indexes 1
            ' to 14 used by the loop below.
            .AddSpanCell(37, 1, 1, 14)
            ' Each symptom label spans columns 1–14, the width of the 항목 header cell above it, and
            ' the loop fills only columns 15–30 of the same rows.
            .Cells(37, 1).Value = " a. 망상"
            .Cells(37, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(37, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(37, 1).Font = fontN09

            .AddSpanCell(38, 1, 1, 14)
            .Cells(38, 1).Value = " b. 환각"
            .Cells(38, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(38, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(38, 1).Font = fontN09

            .AddSpanCell(39, 1, 1, 14)
            .Cells(39, 1).Value = " c. 초조/공격성"
            .Cells(39, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(39, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(39, 1).Font = fontN09

            .AddSpanCell(40, 1, 1, 14)
            .Cells(40, 1).Value = " d. 우울/낙담"
            .Cells(40, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(40, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(40, 1).Font = fontN09

            .AddSpanCell(41, 1, 1, 14)
            .Cells(41, 1).Value = " e. 불안"
            .Cells(41, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(41, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(41, 1).Font = fontN09

            .AddSpanCell(42, 1, 1, 14)
            .Cells(42, 1).Value = " f. 들뜬 기분/다행감"
            .Cells(42, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(42, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(42, 1).Font = fontN09

            .AddSpanCell(43, 1, 1, 14)
            .Cells(43, 1).Value = " g. 무감동/무관심"
            .Cells(43, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(43, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(43, 1).Font = fontN09

            .AddSpanCell(44, 1, 1, 14)
            .Cells(44, 1).Value = " h. 탈억제"
            .Cells(44, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(44, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(44, 1).Font = fontN09

            .AddSpanCell(45, 1, 1, 14)
            .Cells(45, 1).Value = " i. 과민/불안정"
            .Cells(45, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(45, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(45, 1).Font = fontN09

            .AddSpanCell(46, 1, 1, 14)
            ' At 14 columns, the j label is the longest text that has to fit in the 항목 column.
            .Cells(46, 1).Value = " j. 이상 운동증상 또는 반복적 행동"
            .Cells(46, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(46, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(46, 1).Font = fontN09

            .AddSpanCell(47, 1, 1, 14)
            .Cells(47, 1).Value = " k. 수면/야간행동"
            .Cells(47, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(47, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(47, 1).Font = fontN09

            .AddSpanCell(48, 1, 1, 14)
            .Cells(48, 1).Value = " l. 식욕/식습관의 변화"
            .Cells(48, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(48, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(48, 1).Font = fontN09

            .AddSpanCell(49, 1, 1, 14)
            .Cells(49, 1).Value = " m. 케어에 대한 저항"
            .Cells(49, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(49, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(49, 1).Font = fontN09

            .AddSpanCell(50, 1, 1, 14)
            .Cells(50, 1).Value = " n. 배회"
            .Cells(50, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(50, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(50, 1).Font = fontN09

            ' colCnt starts at 0 and is raised before each use, so BehaviorSymptomFrequencies is read at
            ' indexes 1 to 14 and never at 0. Row 37 (a. 망상) reads item 1 and row 50 (n. 배회) reads
            ' item 14. The source must hold an entry at every index the loop reaches.
            colCnt = 0
            ' Rows 37 to 50 are the fourteen symptom rows labelled a to n above. Adding or
            ' removing a symptom means changing the labels, this row range, the border ranges
            ' below and every row number after row 50.
            For rowNum = 37 To 50
                ' Worked example: on the fourth pass rowNum is 40 and colCnt becomes 4, so row 40
                ' (d. 우울/낙담) shows the mark for item 4.
                colCnt = colCnt + 1
                ' The span is added on every pass, even when no mark goes in. That way all four
                ' frequency cells in each row keep the 4-column width of the header cells at 15,
                ' 19, 23 and 27, and the borders drawn below line up with them.
                .AddSpanCell(rowNum, 15, 1, 4)
                ' At most one of the four cells gets a mark, because each test compares the same
                ' trimmed value with a different code. A value outside "0" to "3", or an empty
                ' one, leaves the row without a mark.
                If Trim(oldlR.BehaviorSymptomFrequencies(colCnt)) = "0" Then
                    ' Marks use the bold font, while the □ and ▣ boxes elsewhere on the page use
                    ' fontN09. Alignment and font are set only on cells that receive a mark.
                    .Cells(rowNum, 15).Value = "√"
                    .Cells(rowNum, 15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                    .Cells(rowNum, 15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
                    .Cells(rowNum, 15).Font = fontB09
                End If

                .AddSpanCell(rowNum, 19, 1, 4)
                ' Code "1" puts the mark under 가끔, in columns 19–22.
                If Trim(oldlR.BehaviorSymptomFrequencies(colCnt)) = "1" Then
                    .Cells(rowNum, 19).Value = "√"
                    .Cells(rowNum, 19).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                    .Cells(rowNum, 19).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
                    .Cells(rowNum, 19).Font = fontB09
                End If

                .AddSpanCell(rowNum, 23, 1, 4)
                ' Code "2" puts the mark under 자주, in columns 23–26.
                If Trim(oldlR.BehaviorSymptomFrequencies(colCnt)) = "2" Then
                    .Cells(rowNum, 23).Value = "√"
                    .Cells(rowNum, 23).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                    .Cells(rowNum, 23).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
                    .Cells(rowNum, 23).Font = fontB09
                End If

                .AddSpanCell(rowNum, 27, 1, 4)
                ' Code "3" puts the mark under 매우자주, in columns 27–30, the highest code the table
                ' can show.
                If Trim(oldlR.BehaviorSymptomFrequencies(colCnt)) = "3" Then
                    .Cells(rowNum, 27).Value = "√"
                    .Cells(rowNum, 27).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                    .Cells(rowNum, 27).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
                    .Cells(rowNum, 27).Font = fontB09
                End If
            Next rowNum

            ' The outer box covers header row 36 and the item rows 37 to 50. Its columns 1 to 30
            ' are the 14-wide item column plus four 4-wide frequency columns: 14 + 4 × 4 = 30.
            Call modComSpread.BorderSet(sprList.ActiveSheet, 36, 1, 50, 30, New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.SolidThinLine, Color.Black), True, True, True, True)
            ' 14, 18, 22 and 26 are the last columns of the spans 1–14, 15–18, 19–22 and 23–26.
            ' Each call draws one vertical separator along a group's edge from row 36 to 50, and
            ' the outer box at column 30 closes the last group, 27–30. Keep these numbers in step
            ' with the AddSpanCell columns.
            For Each q In New Integer() {14, 18, 22, 26}
                ' Here only the third side flag is True, whereas the outer box call passes True
                ' for all four flags.
                Call modComSpread.BorderSet(sprList.ActiveSheet, 36, q, 50, q, New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.SolidThinLine, Color.Black), False, False, True, False)
            Next
            ' This runs once per table row, over the same rows 36 to 50 and columns 1 to 30, after
            ' the box and separators have been drawn. Whatever it sets per row is applied after
            ' them.
            For rowX = 36 To 50
                Call modComSpread.BorderSet(sprList.ActiveSheet, rowX, 1, rowX, 30, Nothing, False, False, False, True)
            Next


            ' Item C6 starts at row 51, directly after the table, with no blank row between them.
            .AddSpanCell(51, 1, 1, 48)
            .Cells(51, 1).Value = "6. K-MMSE(또는 MMSE-K) 검사*"
            .Cells(51, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(51, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(51, 1).Font = fontB09


            ' Line a spans columns 2–27 and leaves column 28 empty before the 아니오 box at 29. The 예
            ' box is at column 35, with its text at 36–38.
            .AddSpanCell(52, 2, 1, 26)
            .Cells(52, 2).Value = "a. 평가표 작성일로부터 지난 6개월이내 K-MMSE(또는 MMSE-K) 검사실시 여부"
            .Cells(52, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(52, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(52, 2).Font = fontN09

            glyph = "□"
            ' KmmseTestedCode holds the K-MMSE yes/no answer: "0" for 아니오 and "1" for 예.
            If Trim(oldlR.KmmseTestedCode) = "0" Then glyph = "▣"

            ' Worked example: a KmmseTestedCode of "0" checks the box at column 29 and leaves the
            ' column 35 box as □.
            .AddSpanCell(52, 29, 1, 1)
            .Cells(52, 29).Value = glyph
            .Cells(52, 29).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(52, 29).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(52, 29).Font = fontN09

            .AddSpanCell(52, 30, 1, 5)
            .Cells(52, 30).Value = "0. 아니오"
            .Cells(52, 30).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(52, 30).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(52, 30).Font = fontN09

            glyph = "□"
            If Trim(oldlR.KmmseTestedCode) = "1" Then glyph = "▣"

            ' KmmseTestedCode "1" checks this column 35 box. Any value other than "0" or "1"
            ' leaves both boxes empty.
            .AddSpanCell(52, 35, 1, 1)
            .Cells(52, 35).Value = glyph
            .Cells(52, 35).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(52, 35).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(52, 35).Font = fontN09

            .AddSpanCell(52, 36, 1, 3)
            .Cells(52, 36).Value = "1. 예"
            .Cells(52, 36).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(52, 36).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(52, 36).Font = fontN09


            ' Line b fills row 53: its text at 2–11, then the score label at 12–16, the score at
            ' 17–19, the date label at 20–24 and the date at 25–39.
            .AddSpanCell(53, 2, 1, 10)
            .Cells(53, 2).Value = "b. 검사를 실시한 경우 기재"
            .Cells(53, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(53, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(53, 2).Font = fontN09

            ' Both the b-1 and b-2 labels are right-aligned, so their text ends next to the value
            ' that follows.
            .AddSpanCell(53, 12, 1, 5)
            .Cells(53, 12).Value = "b-1. 점수(점) :"
            .Cells(53, 12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(53, 12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(53, 12).Font = fontN09

            .AddSpanCell(53, 17, 1, 3)
            ' KmmseScore and the KmmseTestDate date are printed whatever KmmseTestedCode holds. "검사를 실시한 경우" is
            ' guidance only.
            .Cells(53, 17).Value = Trim(oldlR.KmmseScore)
            ' The score is centred in a 3-column span. It is placed as text, so no range or number
            ' check happens here.
            .Cells(53, 17).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(53, 17).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(53, 17).Font = fontN09

            .AddSpanCell(53, 20, 1, 5)
            .Cells(53, 20).Value = "b-2. 검사일 :"
            .Cells(53, 20).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(53, 20).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(53, 20).Font = fontN09

            ' At 15 columns (25–39), the date span is far wider than the Etc2 and Startymd spans
            ' on row 7, though the mask is the same.
            .AddSpanCell(53, 25, 1, 15)
            .Cells(53, 25).Value = modLtcDRG.vbFormat(oldlR.KmmseTestDate, "0000년 00월 00일")
            .Cells(53, 25).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(53, 25).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            ' This is the last cell the method writes, so the page ends at row 53. The only
            ' explicit row heights set are those of rows 15 and 36.
            .Cells(53, 25).Font = fontN09

        End With

    End Sub

End Class
End Namespace
