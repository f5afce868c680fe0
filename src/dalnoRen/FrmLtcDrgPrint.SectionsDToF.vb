' Fills rows 55 to 104 of sprList's active sheet with sections D (physical function), E
' (excretion) and F (disease diagnosis) of a printed assessment form, taking every answer from one
' record. Each question is built from merged label cells and one-cell boxes. A box shows "▣" when
' the record's code or flag matches that option and "□" otherwise, so single-choice lines fill at
' most one box while multi-choice items read one flag per box. The ADL table is built in a loop
' that places one "√" per row. BorderSet calls frame it only after all its spans exist. The record
' is only read, and all output goes to fixed sheet addresses.
Imports cspModComSpread

Namespace dalnoRen
Partial Public Class FrmLtcDrgPrint
    Inherits Form

    ''' <summary>
    ''' Writes only at fixed addresses in rows 55 to 104 and columns 1 to 48 of the active sheet,
    ''' and leaves rows 57, 76, 79, 85 and 88 empty as spacers between blocks. Every AddSpanCell
    ''' call passes row, column, row count and column count. For example, AddSpanCell(55, 1, 2, 48)
    ''' merges rows 55-56 across columns 1-48, the same area the BorderSet call right after it
    ''' frames. Moving a block means shifting its AddSpanCell, Cells and BorderSet coordinates
    ''' together.
    ''' </summary>
    Private Sub ldlListFormDisplayPage2(oldlR As Structures.emrLtcDrgListRecord)
        Dim m As Long
        ' Holds the glyph for the box about to be written. Each box first resets it to "□" and
        ' switches it to "▣" only when its own test passes, so the result for one box never
        ' carries over into the next.
        Dim cX As String
        ' FontBold is used for question titles and the ADL check marks, and FontNormal for the
        ' other labels and boxes. Both are created once per call and assigned to many cells.
        Dim FontBold As New System.Drawing.Font("돋움", 9, System.Drawing.FontStyle.Bold)
        Dim FontNormal As New System.Drawing.Font("돋움", 9)
        With sprList.ActiveSheet
            ' The section D heading spans two rows and the full 48 columns, with its own 10-point
            ' bold font object rather than FontBold.
            .AddSpanCell(55, 1, 2, 48) : .Cells(55, 1).Value = " D. 신 체 기 능" : .Cells(55, 1).VerticalAlignment = 2 : .Cells(55, 1).HorizontalAlignment = 1 : .Cells(55, 1).Font = New System.Drawing.Font("돋움", 10, System.Drawing.FontStyle.Bold)
            ' Frames the two-row heading with all four flags set. The E and F headings further
            ' down get the same kind of call.
            BorderSet(sprList.ActiveSheet, 55, 1, 56, 48,, True, True, True, True)

            ' The ADL title line takes one row across all 48 columns, while the table below it
            ' only uses columns 1 to 40.
            .AddSpanCell(58, 1, 1, 48) : .Cells(58, 1).Value = "■ 일상생활수행능력(Activities of Daily Living, ADL) (해당칸에 '√' 표시)" : .Cells(58, 1).VerticalAlignment = 2 : .Cells(58, 1).HorizontalAlignment = 1 : .Cells(58, 1).Font = FontBold
            ' Only the two header rows of the table are given a height of 30. Item rows 61 to 70
            ' keep whatever height the sheet already has.
            .Rows(59).Height = 30 : .Rows(60).Height = 30
            ' This header spans rows 59-60 and columns 1-10. The item column therefore has a
            ' two-row header, while columns 11-40 split into a one-row group title and six
            ' sub-headers beneath it.
            .AddSpanCell(59, 1, 2, 10) : .Cells(59, 1).Value = "항 목" : .Cells(59, 1).VerticalAlignment = 2 : .Cells(59, 1).HorizontalAlignment = 2 : .Cells(59, 1).Font = FontNormal
            ' The group title spans 30 columns, 11 to 40, which is exactly six choices of 5
            ' columns each.
            .AddSpanCell(59, 11, 1, 30) : .Cells(59, 11).Value = "기 능 자 립 정 도" : .Cells(59, 11).VerticalAlignment = 2 : .Cells(59, 11).HorizontalAlignment = 2 : .Cells(59, 11).Font = FontNormal
            ' The six choice headers start at columns 11, 16, 21, 26, 31 and 36, and the loop
            ' below places its marks at the same start columns. Header and mark therefore always
            ' share one 5-wide span; the fourth choice, for example, covers columns 26 to 30.
            .AddSpanCell(60, 11, 1, 5) : .Cells(60, 11).Value = "완전자립" : .Cells(60, 11).VerticalAlignment = 2 : .Cells(60, 11).HorizontalAlignment = 2 : .Cells(60, 11).Font = FontNormal
            .AddSpanCell(60, 16, 1, 5) : .Cells(60, 16).Value = "감독필요" : .Cells(60, 16).VerticalAlignment = 2 : .Cells(60, 16).HorizontalAlignment = 2 : .Cells(60, 16).Font = FontNormal
            .AddSpanCell(60, 21, 1, 5) : .Cells(60, 21).Value = "약간의 도움" : .Cells(60, 21).VerticalAlignment = 2 : .Cells(60, 21).HorizontalAlignment = 2 : .Cells(60, 21).Font = FontNormal
            .AddSpanCell(60, 26, 1, 5) : .Cells(60, 26).Value = "상당한 도움" : .Cells(60, 26).VerticalAlignment = 2 : .Cells(60, 26).HorizontalAlignment = 2 : .Cells(60, 26).Font = FontNormal
            .AddSpanCell(60, 31, 1, 5) : .Cells(60, 31).Value = "전적인 도움" : .Cells(60, 31).VerticalAlignment = 2 : .Cells(60, 31).HorizontalAlignment = 2 : .Cells(60, 31).Font = FontNormal
            .AddSpanCell(60, 36, 1, 5) : .Cells(60, 36).Value = "행위 발생안함" : .Cells(60, 36).VerticalAlignment = 2 : .Cells(60, 36).HorizontalAlignment = 2 : .Cells(60, 36).Font = FontNormal
            ' Each item label spans columns 1-10, the same width as the header above, and its
            ' leading spaces indent the text inside that span. The labels' top-to-bottom order
            ' must follow the order of the ActivityScores entries the loop reads.
            .AddSpanCell(61, 1, 1, 10) : .Cells(61, 1).Value = "  1. 옷벗고 입기" : .Cells(61, 1).VerticalAlignment = 2 : .Cells(61, 1).HorizontalAlignment = 1 : .Cells(61, 1).Font = FontNormal
            .AddSpanCell(62, 1, 1, 10) : .Cells(62, 1).Value = "  2. 세수하기" : .Cells(62, 1).VerticalAlignment = 2 : .Cells(62, 1).HorizontalAlignment = 1 : .Cells(62, 1).Font = FontNormal
            .AddSpanCell(63, 1, 1, 10) : .Cells(63, 1).Value = "  3. 양치질하기" : .Cells(63, 1).VerticalAlignment = 2 : .Cells(63, 1).HorizontalAlignment = 1 : .Cells(63, 1).Font = FontNormal
            .AddSpanCell(64, 1, 1, 10) : .Cells(64, 1).Value = "  4. 목욕하기" : .Cells(64, 1).VerticalAlignment = 2 : .Cells(64, 1).HorizontalAlignment = 1 : .Cells(64, 1).Font = FontNormal
            .AddSpanCell(65, 1, 1, 10) : .Cells(65, 1).Value = "  5. 식사하기" : .Cells(65, 1).VerticalAlignment = 2 : .Cells(65, 1).HorizontalAlignment = 1 : .Cells(65, 1).Font = FontNormal
            .AddSpanCell(66, 1, 1, 10) : .Cells(66, 1).Value = "  6. 체위변경하기" : .Cells(66, 1).VerticalAlignment = 2 : .Cells(66, 1).HorizontalAlignment = 1 : .Cells(66, 1).Font = FontNormal
            .AddSpanCell(67, 1, 1, 10) : .Cells(67, 1).Value = "  7. 일어나 앉기" : .Cells(67, 1).VerticalAlignment = 2 : .Cells(67, 1).HorizontalAlignment = 1 : .Cells(67, 1).Font = FontNormal
            .AddSpanCell(68, 1, 1, 10) : .Cells(68, 1).Value = "  8. 옮겨앉기" : .Cells(68, 1).VerticalAlignment = 2 : .Cells(68, 1).HorizontalAlignment = 1 : .Cells(68, 1).Font = FontNormal
            .AddSpanCell(69, 1, 1, 10) : .Cells(69, 1).Value = "  9. 방밖으로 나오기" : .Cells(69, 1).VerticalAlignment = 2 : .Cells(69, 1).HorizontalAlignment = 1 : .Cells(69, 1).Font = FontNormal
            .AddSpanCell(70, 1, 1, 10) : .Cells(70, 1).Value = "  10. 화장실 사용하기" : .Cells(70, 1).VerticalAlignment = 2 : .Cells(70, 1).HorizontalAlignment = 1 : .Cells(70, 1).Font = FontNormal

            ' itemRow is the sheet row of each ADL item. m runs from 1 to 10 alongside it, so
            ' ActivityScores(m) is read as m = itemRow - 60. Row 61 uses index 1 and row 70 uses
            ' index 10, and index 0 is never read. The array must therefore reach index 10.
            m = 0 : Dim itemRow As Long
            ' All six 5-wide spans of a row are created even where no mark goes. Every item row
            ' then has the same merged layout, which the border calls after the loop draw over.
            For itemRow = 61 To 70
                m = m + 1
                .AddSpanCell(itemRow, 11, 1, 5)
                ' The six tests are separate Ifs, not ElseIf, but each compares the same score
                ' with a different value, so at most one column gets "√". Scores 0 to 4 map to the
                ' first five columns in order. Example: a score of 3 on row 64 puts "√" in the
                ' span starting at column 26.
                If oldlR.ActivityScores(m) = 0 Then
                    ' The "√" uses FontBold and centred alignment inside the span created just
                    ' above it.
                    .Cells(itemRow, 11).Value = "√" : .Cells(itemRow, 11).VerticalAlignment = 2 : .Cells(itemRow, 11).HorizontalAlignment = 2 : .Cells(itemRow, 11).Font = FontBold
                End If
                .AddSpanCell(itemRow, 16, 1, 5)
                If oldlR.ActivityScores(m) = 1 Then
                    .Cells(itemRow, 16).Value = "√" : .Cells(itemRow, 16).VerticalAlignment = 2 : .Cells(itemRow, 16).HorizontalAlignment = 2 : .Cells(itemRow, 16).Font = FontBold
                End If
                .AddSpanCell(itemRow, 21, 1, 5)
                If oldlR.ActivityScores(m) = 2 Then
                    .Cells(itemRow, 21).Value = "√" : .Cells(itemRow, 21).VerticalAlignment = 2 : .Cells(itemRow, 21).HorizontalAlignment = 2 : .Cells(itemRow, 21).Font = FontBold
                End If
                .AddSpanCell(itemRow, 26, 1, 5)
                If oldlR.ActivityScores(m) = 3 Then
                    .Cells(itemRow, 26).Value = "√" : .Cells(itemRow, 26).VerticalAlignment = 2 : .Cells(itemRow, 26).HorizontalAlignment = 2 : .Cells(itemRow, 26).Font = FontBold
                End If
                .AddSpanCell(itemRow, 31, 1, 5)
                If oldlR.ActivityScores(m) = 4 Then
                    .Cells(itemRow, 31).Value = "√" : .Cells(itemRow, 31).VerticalAlignment = 2 : .Cells(itemRow, 31).HorizontalAlignment = 2 : .Cells(itemRow, 31).Font = FontBold
                End If
                .AddSpanCell(itemRow, 36, 1, 5)
                ' The sixth column is chosen by a score of 8, not 5. A score of 5, 6 or 7, or any
                ' other value outside 0-4 and 8, leaves the row with no mark at all.
                If oldlR.ActivityScores(m) = 8 Then
                    .Cells(itemRow, 36).Value = "√" : .Cells(itemRow, 36).VerticalAlignment = 2 : .Cells(itemRow, 36).HorizontalAlignment = 2 : .Cells(itemRow, 36).Font = FontBold
                End If
            Next
            ' Borders are drawn only after the loop, so every span in rows 59-70 already exists.
            ' This first call outlines the whole table, rows 59-70 by columns 1-40, with all four
            ' flags set.
            BorderSet(sprList.ActiveSheet, 59, 1, 70, 40,, True, True, True, True)
            ' Over the item column, rows 59-70 by columns 1-10, only the third flag is set. It is
            ' the same flag the borderCols loop below passes for each choice boundary.
            BorderSet(sprList.ActiveSheet, 59, 1, 70, 10,, False, False, True, False)
            ' Row 59 across columns 11-40 gets only the fourth flag, the one the tRow loop below
            ' applies to each row of the table.
            BorderSet(sprList.ActiveSheet, 59, 11, 59, 40,, False, False, False, True)

            ' Each value is the last column of one 5-wide choice: 15 for 11-15, 20 for 16-20, 25
            ' for 21-25, 30 for 26-30 and 35 for 31-35. The sixth choice ends at column 40, which
            ' the outer call already covers, so it is not listed. Rows start at 60 because row 59
            ' is one merged title across these columns.
            Dim borderCols() As Integer = {15, 20, 25, 30, 35}
            For Each bCol In borderCols
                BorderSet(sprList.ActiveSheet, 60, bCol, 70, bCol,, False, False, True, False)
            Next
            ' Applies the fourth flag to each row from 60 to 70 across columns 1-40. Row 59 is not
            ' in the range: its columns 11-40 already got the same flag above, and its columns
            ' 1-10 belong to the header span that runs down into row 60.
            For tRow As Integer = 60 To 70
                BorderSet(sprList.ActiveSheet, tRow, 1, tRow, 40,, False, False, False, True)
            Next

            ' Item 11 is a single choice. An ActivityCode of 0 fills the box at column 10 and 1
            ' fills the box at column 16; any other value leaves both as "□". No border is drawn
            ' for this item.
            .AddSpanCell(71, 1, 1, 9) : .Cells(71, 1).Value = "11. 와상상태 여부" : .Cells(71, 1).VerticalAlignment = 2 : .Cells(71, 1).HorizontalAlignment = 1 : .Cells(71, 1).Font = FontBold
            cX = "□" : If oldlR.ActivityCode = 0 Then cX = "▣"
            .AddSpanCell(71, 10, 1, 1) : .Cells(71, 10).Value = cX : .Cells(71, 10).VerticalAlignment = 2 : .Cells(71, 10).HorizontalAlignment = 2 : .Cells(71, 10).Font = FontNormal
            .AddSpanCell(71, 11, 1, 5) : .Cells(71, 11).Value = "0. 아니오" : .Cells(71, 11).VerticalAlignment = 2 : .Cells(71, 11).HorizontalAlignment = 1 : .Cells(71, 11).Font = FontNormal
            cX = "□" : If oldlR.ActivityCode = 1 Then cX = "▣"
            .AddSpanCell(71, 16, 1, 1) : .Cells(71, 16).Value = cX : .Cells(71, 16).VerticalAlignment = 2 : .Cells(71, 16).HorizontalAlignment = 2 : .Cells(71, 16).Font = FontNormal
            .AddSpanCell(71, 17, 1, 3) : .Cells(71, 17).Value = "1. 예" : .Cells(71, 17).VerticalAlignment = 2 : .Cells(71, 17).HorizontalAlignment = 1 : .Cells(71, 17).Font = FontNormal

            ' In item 12, AdlImprovableCode, AdlSlowButAbleCode and AdlAmPmVariesCode drive lines a, b and c
            ' respectively. Each follows the same rule: 0 means "아니오", 1 means "예", and anything
            ' else leaves both boxes empty.
            .AddSpanCell(72, 1, 1, 48) : .Cells(72, 1).Value = "12. 일상생활수행능력의 재활 가능성 여부" : .Cells(72, 1).VerticalAlignment = 2 : .Cells(72, 1).HorizontalAlignment = 1 : .Cells(72, 1).Font = FontBold
            ' Line a's text spans columns 2-27 and column 28 stays empty before the boxes. Lines b
            ' and c reuse columns 29, 30, 35 and 36, so all three lines' boxes fall in two
            ' straight columns.
            .AddSpanCell(73, 2, 1, 26) : .Cells(73, 2).Value = "a. 환자나 직원들이 환자의 일상생활수행능력이 더 향상될 수 있다고 생각함" : .Cells(73, 2).VerticalAlignment = 2 : .Cells(73, 2).HorizontalAlignment = 1 : .Cells(73, 2).Font = FontNormal
            cX = "□" : If oldlR.AdlImprovableCode = 0 Then cX = "▣"
            .AddSpanCell(73, 29, 1, 1) : .Cells(73, 29).Value = cX : .Cells(73, 29).VerticalAlignment = 2 : .Cells(73, 29).HorizontalAlignment = 2 : .Cells(73, 29).Font = FontNormal
            .AddSpanCell(73, 30, 1, 5) : .Cells(73, 30).Value = "0. 아니오" : .Cells(73, 30).VerticalAlignment = 2 : .Cells(73, 30).HorizontalAlignment = 1 : .Cells(73, 30).Font = FontNormal
            ' Boxes and labels alternate: box at 29, label 30-34, box at 35, label 36-38. Each box
            ' therefore sits directly before the text it marks.
            cX = "□" : If oldlR.AdlImprovableCode = 1 Then cX = "▣"
            .AddSpanCell(73, 35, 1, 1) : .Cells(73, 35).Value = cX : .Cells(73, 35).VerticalAlignment = 2 : .Cells(73, 35).HorizontalAlignment = 2 : .Cells(73, 35).Font = FontNormal
            .AddSpanCell(73, 36, 1, 3) : .Cells(73, 36).Value = "1. 예" : .Cells(73, 36).VerticalAlignment = 2 : .Cells(73, 36).HorizontalAlignment = 1 : .Cells(73, 36).Font = FontNormal

            .AddSpanCell(74, 2, 1, 26) : .Cells(74, 2).Value = "b. 속도는 느리지만 일상생활을 수행할 수 있음" : .Cells(74, 2).VerticalAlignment = 2 : .Cells(74, 2).HorizontalAlignment = 1 : .Cells(74, 2).Font = FontNormal
            cX = "□" : If oldlR.AdlSlowButAbleCode = 0 Then cX = "▣"
            .AddSpanCell(74, 29, 1, 1) : .Cells(74, 29).Value = cX : .Cells(74, 29).VerticalAlignment = 2 : .Cells(74, 29).HorizontalAlignment = 2 : .Cells(74, 29).Font = FontNormal
            .AddSpanCell(74, 30, 1, 5) : .Cells(74, 30).Value = "0. 아니오" : .Cells(74, 30).VerticalAlignment = 2 : .Cells(74, 30).HorizontalAlignment = 1 : .Cells(74, 30).Font = FontNormal
            cX = "□" : If oldlR.AdlSlowButAbleCode = 1 Then cX = "▣"
            .AddSpanCell(74, 35, 1, 1) : .Cells(74, 35).Value = cX : .Cells(74, 35).VerticalAlignment = 2 : .Cells(74, 35).HorizontalAlignment = 2 : .Cells(74, 35).Font = FontNormal
            .AddSpanCell(74, 36, 1, 3) : .Cells(74, 36).Value = "1. 예" : .Cells(74, 36).VerticalAlignment = 2 : .Cells(74, 36).HorizontalAlignment = 1 : .Cells(74, 36).Font = FontNormal

            .AddSpanCell(75, 2, 1, 26) : .Cells(75, 2).Value = "c. 오전과 오후의 일상생활수행능력의 정도가 달라짐" : .Cells(75, 2).VerticalAlignment = 2 : .Cells(75, 2).HorizontalAlignment = 1 : .Cells(75, 2).Font = FontNormal
            cX = "□" : If oldlR.AdlAmPmVariesCode = 0 Then cX = "▣"
            .AddSpanCell(75, 29, 1, 1) : .Cells(75, 29).Value = cX : .Cells(75, 29).VerticalAlignment = 2 : .Cells(75, 29).HorizontalAlignment = 2 : .Cells(75, 29).Font = FontNormal
            .AddSpanCell(75, 30, 1, 5) : .Cells(75, 30).Value = "0. 아니오" : .Cells(75, 30).VerticalAlignment = 2 : .Cells(75, 30).HorizontalAlignment = 1 : .Cells(75, 30).Font = FontNormal
            cX = "□" : If oldlR.AdlAmPmVariesCode = 1 Then cX = "▣"
            .AddSpanCell(75, 35, 1, 1) : .Cells(75, 35).Value = cX : .Cells(75, 35).VerticalAlignment = 2 : .Cells(75, 35).HorizontalAlignment = 2 : .Cells(75, 35).Font = FontNormal
            .AddSpanCell(75, 36, 1, 3) : .Cells(75, 36).Value = "1. 예" : .Cells(75, 36).VerticalAlignment = 2 : .Cells(75, 36).HorizontalAlignment = 1 : .Cells(75, 36).Font = FontNormal

            ' The section E heading merges rows 77-78 across 48 columns with an 11-point bold font
            ' built here. Rows 76 and 79 stay empty on either side of it.
            .AddSpanCell(77, 1, 2, 48) : .Cells(77, 1).Value = " E. 배 설 기 능" : .Cells(77, 1).VerticalAlignment = 2 : .Cells(77, 1).HorizontalAlignment = 1 : .Cells(77, 1).Font = New System.Drawing.Font("돋움", 11, System.Drawing.FontStyle.Bold)
            ' Frames the E heading with all four flags, as with the D heading.
            BorderSet(sprList.ActiveSheet, 77, 1, 78, 48,, True, True, True, True)

            ' Fields marked with "*" on the form have four choices coded 0 to 3. BowelContinenceCode
            ' drives the bowel-control row (80) and BladderContinenceCode drives the bladder-control row
            ' (81). Option boxes sit at columns 10, 18, 26 and 34, each with a 7-wide label after
            ' it.
            .AddSpanCell(80, 1, 1, 8) : .Cells(80, 1).Value = "1. 대변조절 상태*" : .Cells(80, 1).VerticalAlignment = 2 : .Cells(80, 1).HorizontalAlignment = 1 : .Cells(80, 1).Font = FontBold
            ' Only an exact 0, 1, 2 or 3 fills a box, and since all four tests read the same
            ' field, at most one box is filled. A value outside that range, such as -1, leaves all
            ' four empty. Column 9 stays empty between the row title (columns 1-8) and the first
            ' box.
            cX = "□" : If oldlR.BowelContinenceCode = 0 Then cX = "▣"
            .AddSpanCell(80, 10, 1, 1) : .Cells(80, 10).Value = cX : .Cells(80, 10).VerticalAlignment = 2 : .Cells(80, 10).HorizontalAlignment = 2 : .Cells(80, 10).Font = FontNormal
            .AddSpanCell(80, 11, 1, 7) : .Cells(80, 11).Value = "0. 조절할 수 있음" : .Cells(80, 11).VerticalAlignment = 2 : .Cells(80, 11).HorizontalAlignment = 1 : .Cells(80, 11).Font = FontNormal
            cX = "□" : If oldlR.BowelContinenceCode = 1 Then cX = "▣"
            .AddSpanCell(80, 18, 1, 1) : .Cells(80, 18).Value = cX : .Cells(80, 18).VerticalAlignment = 2 : .Cells(80, 18).HorizontalAlignment = 2 : .Cells(80, 18).Font = FontNormal
            .AddSpanCell(80, 19, 1, 7) : .Cells(80, 19).Value = "1. 가끔 실금함" : .Cells(80, 19).VerticalAlignment = 2 : .Cells(80, 19).HorizontalAlignment = 1 : .Cells(80, 19).Font = FontNormal
            cX = "□" : If oldlR.BowelContinenceCode = 2 Then cX = "▣"
            .AddSpanCell(80, 26, 1, 1) : .Cells(80, 26).Value = cX : .Cells(80, 26).VerticalAlignment = 2 : .Cells(80, 26).HorizontalAlignment = 2 : .Cells(80, 26).Font = FontNormal
            .AddSpanCell(80, 27, 1, 7) : .Cells(80, 27).Value = "2. 자주 실금함" : .Cells(80, 27).VerticalAlignment = 2 : .Cells(80, 27).HorizontalAlignment = 1 : .Cells(80, 27).Font = FontNormal
            cX = "□" : If oldlR.BowelContinenceCode = 3 Then cX = "▣"
            .AddSpanCell(80, 34, 1, 1) : .Cells(80, 34).Value = cX : .Cells(80, 34).VerticalAlignment = 2 : .Cells(80, 34).HorizontalAlignment = 2 : .Cells(80, 34).Font = FontNormal
            .AddSpanCell(80, 35, 1, 7) : .Cells(80, 35).Value = "3. 조절 못함" : .Cells(80, 35).VerticalAlignment = 2 : .Cells(80, 35).HorizontalAlignment = 1 : .Cells(80, 35).Font = FontNormal

            ' Row 81 repeats row 80 cell for cell but reads BladderContinenceCode. A layout change
            ' to either row has to be copied to the other to keep the two sets of boxes aligned.
            .AddSpanCell(81, 1, 1, 8) : .Cells(81, 1).Value = "2. 소변조절 상태*" : .Cells(81, 1).VerticalAlignment = 2 : .Cells(81, 1).HorizontalAlignment = 1 : .Cells(81, 1).Font = FontBold
            cX = "□" : If oldlR.BladderContinenceCode = 0 Then cX = "▣"
            .AddSpanCell(81, 10, 1, 1) : .Cells(81, 10).Value = cX : .Cells(81, 10).VerticalAlignment = 2 : .Cells(81, 10).HorizontalAlignment = 2 : .Cells(81, 10).Font = FontNormal
            .AddSpanCell(81, 11, 1, 7) : .Cells(81, 11).Value = "0. 조절할 수 있음" : .Cells(81, 11).VerticalAlignment = 2 : .Cells(81, 11).HorizontalAlignment = 1 : .Cells(81, 11).Font = FontNormal
            cX = "□" : If oldlR.BladderContinenceCode = 1 Then cX = "▣"
            .AddSpanCell(81, 18, 1, 1) : .Cells(81, 18).Value = cX : .Cells(81, 18).VerticalAlignment = 2 : .Cells(81, 18).HorizontalAlignment = 2 : .Cells(81, 18).Font = FontNormal
            .AddSpanCell(81, 19, 1, 7) : .Cells(81, 19).Value = "1. 가끔 실금함" : .Cells(81, 19).VerticalAlignment = 2 : .Cells(81, 19).HorizontalAlignment = 1 : .Cells(81, 19).Font = FontNormal
            cX = "□" : If oldlR.BladderContinenceCode = 2 Then cX = "▣"
            .AddSpanCell(81, 26, 1, 1) : .Cells(81, 26).Value = cX : .Cells(81, 26).VerticalAlignment = 2 : .Cells(81, 26).HorizontalAlignment = 2 : .Cells(81, 26).Font = FontNormal
            .AddSpanCell(81, 27, 1, 7) : .Cells(81, 27).Value = "2. 자주 실금함" : .Cells(81, 27).VerticalAlignment = 2 : .Cells(81, 27).HorizontalAlignment = 1 : .Cells(81, 27).Font = FontNormal
            cX = "□" : If oldlR.BladderContinenceCode = 3 Then cX = "▣"
            .AddSpanCell(81, 34, 1, 1) : .Cells(81, 34).Value = cX : .Cells(81, 34).VerticalAlignment = 2 : .Cells(81, 34).HorizontalAlignment = 2 : .Cells(81, 34).Font = FontNormal
            .AddSpanCell(81, 35, 1, 7) : .Cells(81, 35).Value = "3. 조절 못함" : .Cells(81, 35).VerticalAlignment = 2 : .Cells(81, 35).HorizontalAlignment = 1 : .Cells(81, 35).Font = FontNormal

            ' Item 3 allows several boxes at once. ContinenceAidFlags(1) to (8) each fill one box when
            ' equal to 1, independently of each other. Indexes map in order to a-h, and the array
            ' must reach index 8.
            .AddSpanCell(82, 1, 1, 48) : .Cells(82, 1).Value = "3. 환자에게 실시하는 배변조절 기구 및 프로그램(해당항목에 모두 체크)" : .Cells(82, 1).VerticalAlignment = 2 : .Cells(82, 1).HorizontalAlignment = 1 : .Cells(82, 1).Font = FontBold
            ' Row 83 holds a-d and row 84 holds e-h. Boxes sit at columns 2, 13, 24 and 35, each
            ' followed by a 10-wide label, so each option takes 11 columns; d's label, for
            ' example, runs 36-45.
            cX = "□" : If oldlR.ContinenceAidFlags(1) = 1 Then cX = "▣"
            .AddSpanCell(83, 2, 1, 1) : .Cells(83, 2).Value = cX : .Cells(83, 2).VerticalAlignment = 2 : .Cells(83, 2).HorizontalAlignment = 2 : .Cells(83, 2).Font = FontNormal
            .AddSpanCell(83, 3, 1, 10) : .Cells(83, 3).Value = "a. 일정하게 짜여진 배뇨계획" : .Cells(83, 3).VerticalAlignment = 2 : .Cells(83, 3).HorizontalAlignment = 1 : .Cells(83, 3).Font = FontNormal
            cX = "□" : If oldlR.ContinenceAidFlags(2) = 1 Then cX = "▣"
            .AddSpanCell(83, 13, 1, 1) : .Cells(83, 13).Value = cX : .Cells(83, 13).VerticalAlignment = 2 : .Cells(83, 13).HorizontalAlignment = 2 : .Cells(83, 13).Font = FontNormal
            .AddSpanCell(83, 14, 1, 10) : .Cells(83, 14).Value = "b. 방광 훈련 프로그램" : .Cells(83, 14).VerticalAlignment = 2 : .Cells(83, 14).HorizontalAlignment = 1 : .Cells(83, 14).Font = FontNormal
            cX = "□" : If oldlR.ContinenceAidFlags(3) = 1 Then cX = "▣"
            .AddSpanCell(83, 24, 1, 1) : .Cells(83, 24).Value = cX : .Cells(83, 24).VerticalAlignment = 2 : .Cells(83, 24).HorizontalAlignment = 2 : .Cells(83, 24).Font = FontNormal
            .AddSpanCell(83, 25, 1, 10) : .Cells(83, 25).Value = "c. 규칙적 도뇨" : .Cells(83, 25).VerticalAlignment = 2 : .Cells(83, 25).HorizontalAlignment = 1 : .Cells(83, 25).Font = FontNormal
            cX = "□" : If oldlR.ContinenceAidFlags(4) = 1 Then cX = "▣"
            .AddSpanCell(83, 35, 1, 1) : .Cells(83, 35).Value = cX : .Cells(83, 35).VerticalAlignment = 2 : .Cells(83, 35).HorizontalAlignment = 2 : .Cells(83, 35).Font = FontNormal
            .AddSpanCell(83, 36, 1, 10) : .Cells(83, 36).Value = "d. 외부(콘돔형) 카테터" : .Cells(83, 36).VerticalAlignment = 2 : .Cells(83, 36).HorizontalAlignment = 1 : .Cells(83, 36).Font = FontNormal

            ' The second row starts again at column 2, so e sits under a, f under b, g under c and
            ' h under d. Option h is read from index 8 alone; nothing here clears a-g when it is
            ' set.
            cX = "□" : If oldlR.ContinenceAidFlags(5) = 1 Then cX = "▣"
            .AddSpanCell(84, 2, 1, 1) : .Cells(84, 2).Value = cX : .Cells(84, 2).VerticalAlignment = 2 : .Cells(84, 2).HorizontalAlignment = 2 : .Cells(84, 2).Font = FontNormal
            .AddSpanCell(84, 3, 1, 10) : .Cells(84, 3).Value = "e. 패드, 팬티형 기저귀" : .Cells(84, 3).VerticalAlignment = 2 : .Cells(84, 3).HorizontalAlignment = 1 : .Cells(84, 3).Font = FontNormal
            cX = "□" : If oldlR.ContinenceAidFlags(6) = 1 Then cX = "▣"
            .AddSpanCell(84, 13, 1, 1) : .Cells(84, 13).Value = cX : .Cells(84, 13).VerticalAlignment = 2 : .Cells(84, 13).HorizontalAlignment = 2 : .Cells(84, 13).Font = FontNormal
            .AddSpanCell(84, 14, 1, 10) : .Cells(84, 14).Value = "f. 인공루" : .Cells(84, 14).VerticalAlignment = 2 : .Cells(84, 14).HorizontalAlignment = 1 : .Cells(84, 14).Font = FontNormal
            cX = "□" : If oldlR.ContinenceAidFlags(7) = 1 Then cX = "▣"
            .AddSpanCell(84, 24, 1, 1) : .Cells(84, 24).Value = cX : .Cells(84, 24).VerticalAlignment = 2 : .Cells(84, 24).HorizontalAlignment = 2 : .Cells(84, 24).Font = FontNormal
            .AddSpanCell(84, 25, 1, 10) : .Cells(84, 25).Value = "g. 유치도뇨관 삽입" : .Cells(84, 25).VerticalAlignment = 2 : .Cells(84, 25).HorizontalAlignment = 1 : .Cells(84, 25).Font = FontNormal
            cX = "□" : If oldlR.ContinenceAidFlags(8) = 1 Then cX = "▣"
            .AddSpanCell(84, 35, 1, 1) : .Cells(84, 35).Value = cX : .Cells(84, 35).VerticalAlignment = 2 : .Cells(84, 35).HorizontalAlignment = 2 : .Cells(84, 35).Font = FontNormal
            .AddSpanCell(84, 36, 1, 10) : .Cells(84, 36).Value = "h. 해당사항 없음" : .Cells(84, 36).VerticalAlignment = 2 : .Cells(84, 36).HorizontalAlignment = 1 : .Cells(84, 36).Font = FontNormal

            ' The section F heading uses the same two-row, 48-column, 11-point layout as section
            ' E, on rows 86-87. Rows 85 and 88 stay empty around it.
            .AddSpanCell(86, 1, 2, 48) : .Cells(86, 1).Value = " F. 질 병 진 단" : .Cells(86, 1).VerticalAlignment = 2 : .Cells(86, 1).HorizontalAlignment = 1 : .Cells(86, 1).Font = New System.Drawing.Font("돋움", 11, System.Drawing.FontStyle.Bold)
            BorderSet(sprList.ActiveSheet, 86, 1, 87, 48,, True, True, True, True)

            ' The item title is bold like every numbered question, while the option rows below use
            ' FontNormal.
            .AddSpanCell(89, 1, 1, 48) : .Cells(89, 1).Value = "1. 질병* (해당 항목에 모두 체크)" : .Cells(89, 1).VerticalAlignment = 2 : .Cells(89, 1).HorizontalAlignment = 1 : .Cells(89, 1).Font = FontBold
            ' DiseaseFlags(1) to (23) map in order to diseases a-w, four or six to a row. Only
            ' a value of 1 fills a box, and the array must reach index 23.
            cX = "□" : If oldlR.DiseaseFlags(1) = 1 Then cX = "▣"
            ' Option a stands alone on row 90 with a 40-wide label, columns 3-42. Its text carries
            ' the note that points to questions (1) and (2) on rows 91-94.
            .AddSpanCell(90, 2, 1, 1) : .Cells(90, 2).Value = cX : .Cells(90, 2).VerticalAlignment = 2 : .Cells(90, 2).HorizontalAlignment = 2 : .Cells(90, 2).Font = FontNormal
            .AddSpanCell(90, 3, 1, 40) : .Cells(90, 3).Value = "a. 당뇨(☞ 당뇨에 '√'표한 경우만 아래 (1),(2) 문항에 응답)" : .Cells(90, 3).VerticalAlignment = 2 : .Cells(90, 3).HorizontalAlignment = 1 : .Cells(90, 3).Font = FontNormal

            ' Question (1) uses the same box columns, 29 and 35, as item 12 in section D, so those
            ' printed areas line up vertically.
            .AddSpanCell(91, 3, 1, 25) : .Cells(91, 3).Value = "(1) a. 지난 1개월 이내 혈당검사 실시 여부" : .Cells(91, 3).VerticalAlignment = 2 : .Cells(91, 3).HorizontalAlignment = 1 : .Cells(91, 3).Font = FontNormal
            ' GlucoseTestCode is compared as trimmed text, not as a number, so " 1" matches "1".
            ' Empty text or any other value leaves both boxes of the one-month blood-sugar
            ' question empty.
            cX = "□" : If Trim(oldlR.GlucoseTestCode) = "0" Then cX = "▣"
            .AddSpanCell(91, 29, 1, 1) : .Cells(91, 29).Value = cX : .Cells(91, 29).VerticalAlignment = 2 : .Cells(91, 29).HorizontalAlignment = 2 : .Cells(91, 29).Font = FontNormal
            .AddSpanCell(91, 30, 1, 5) : .Cells(91, 30).Value = "0. 아니오" : .Cells(91, 30).VerticalAlignment = 2 : .Cells(91, 30).HorizontalAlignment = 1 : .Cells(91, 30).Font = FontNormal
            ' This second test also trims before comparing. Since "0" and "1" cannot both match
            ' the same trimmed text, at most one of the two boxes fills.
            cX = "□" : If Trim(oldlR.GlucoseTestCode) = "1" Then cX = "▣"
            .AddSpanCell(91, 35, 1, 1) : .Cells(91, 35).Value = cX : .Cells(91, 35).VerticalAlignment = 2 : .Cells(91, 35).HorizontalAlignment = 2 : .Cells(91, 35).Font = FontNormal
            .AddSpanCell(91, 36, 1, 3) : .Cells(91, 36).Value = "1. 예" : .Cells(91, 36).VerticalAlignment = 2 : .Cells(91, 36).HorizontalAlignment = 1 : .Cells(91, 36).Font = FontNormal

            .AddSpanCell(92, 4, 1, 10) : .Cells(92, 4).Value = "b. 실시한 경우 최근 혈당치" : .Cells(92, 4).VerticalAlignment = 2 : .Cells(92, 4).HorizontalAlignment = 1 : .Cells(92, 4).Font = FontNormal

            ' The b-1 and b-2 prompts use alignment 3, unlike the 1 used for labels. Each prompt
            ' is followed directly by its value cell (column 21 or 37) and then a fixed unit cell.
            .AddSpanCell(92, 15, 1, 6) : .Cells(92, 15).Value = "b-1. 공복시 혈당 :" : .Cells(92, 15).VerticalAlignment = 2 : .Cells(92, 15).HorizontalAlignment = 3 : .Cells(92, 15).Font = FontNormal
            ' FastingGlucose goes into the cell as stored, with no formatting. It is written
            ' regardless of GlucoseTestCode and DiseaseFlags(1); the condition in option a's label
            ' is printed text only.
            .AddSpanCell(92, 21, 1, 3) : .Cells(92, 21).Value = oldlR.FastingGlucose : .Cells(92, 21).VerticalAlignment = 2 : .Cells(92, 21).HorizontalAlignment = 2 : .Cells(92, 21).Font = FontNormal
            .AddSpanCell(92, 24, 1, 3) : .Cells(92, 24).Value = "mg/dl" : .Cells(92, 24).VerticalAlignment = 2 : .Cells(92, 24).HorizontalAlignment = 1 : .Cells(92, 24).Font = FontNormal

            .AddSpanCell(92, 29, 1, 8) : .Cells(92, 29).Value = "b-2. 식후 2시간 혈당 :" : .Cells(92, 29).VerticalAlignment = 2 : .Cells(92, 29).HorizontalAlignment = 3 : .Cells(92, 29).Font = FontNormal
            ' PostprandialGlucose is placed the same way, in a 3-wide cell at column 37, with its
            ' unit at column 40.
            .AddSpanCell(92, 37, 1, 3) : .Cells(92, 37).Value = oldlR.PostprandialGlucose : .Cells(92, 37).VerticalAlignment = 2 : .Cells(92, 37).HorizontalAlignment = 2 : .Cells(92, 37).Font = FontNormal
            .AddSpanCell(92, 40, 1, 3) : .Cells(92, 40).Value = "mg/dl" : .Cells(92, 40).VerticalAlignment = 2 : .Cells(92, 40).HorizontalAlignment = 1 : .Cells(92, 40).Font = FontNormal

            .AddSpanCell(93, 3, 1, 25) : .Cells(93, 3).Value = "(2) a. 지난 1년 이내에 당화혈색소(HbA1c)검사 실시 여부" : .Cells(93, 3).VerticalAlignment = 2 : .Cells(93, 3).HorizontalAlignment = 1 : .Cells(93, 3).Font = FontNormal
            ' HbA1cTestCode follows the same trimmed-text rule as GlucoseTestCode. A trimmed "0"
            ' fills column 29 and "1" fills column 35 on row 93, and any other text leaves both
            ' empty.
            cX = "□" : If Trim(oldlR.HbA1cTestCode) = "0" Then cX = "▣"
            .AddSpanCell(93, 29, 1, 1) : .Cells(93, 29).Value = cX : .Cells(93, 29).VerticalAlignment = 2 : .Cells(93, 29).HorizontalAlignment = 2 : .Cells(93, 29).Font = FontNormal
            .AddSpanCell(93, 30, 1, 5) : .Cells(93, 30).Value = "0. 아니오" : .Cells(93, 30).VerticalAlignment = 2 : .Cells(93, 30).HorizontalAlignment = 1 : .Cells(93, 30).Font = FontNormal
            cX = "□" : If Trim(oldlR.HbA1cTestCode) = "1" Then cX = "▣"
            .AddSpanCell(93, 35, 1, 1) : .Cells(93, 35).Value = cX : .Cells(93, 35).VerticalAlignment = 2 : .Cells(93, 35).HorizontalAlignment = 2 : .Cells(93, 35).Font = FontNormal
            .AddSpanCell(93, 36, 1, 3) : .Cells(93, 36).Value = "1. 예" : .Cells(93, 36).VerticalAlignment = 2 : .Cells(93, 36).HorizontalAlignment = 1 : .Cells(93, 36).Font = FontNormal

            .AddSpanCell(94, 4, 1, 10) : .Cells(94, 4).Value = "b. 실시한 경우 기재" : .Cells(94, 4).VerticalAlignment = 2 : .Cells(94, 4).HorizontalAlignment = 1 : .Cells(94, 4).Font = FontNormal

            .AddSpanCell(94, 15, 1, 6) : .Cells(94, 15).Value = "b-1. HbA1c :" : .Cells(94, 15).VerticalAlignment = 2 : .Cells(94, 15).HorizontalAlignment = 3 : .Cells(94, 15).Font = FontNormal
            ' HbA1cValue is the HbA1c value shown before a fixed "%" cell.
            .AddSpanCell(94, 21, 1, 3) : .Cells(94, 21).Value = oldlR.HbA1cValue : .Cells(94, 21).VerticalAlignment = 2 : .Cells(94, 21).HorizontalAlignment = 2 : .Cells(94, 21).Font = FontNormal
            .AddSpanCell(94, 24, 1, 3) : .Cells(94, 24).Value = "%" : .Cells(94, 24).VerticalAlignment = 2 : .Cells(94, 24).HorizontalAlignment = 1 : .Cells(94, 24).Font = FontNormal

            .AddSpanCell(94, 29, 1, 8) : .Cells(94, 29).Value = "b-2. 검사일 :" : .Cells(94, 29).VerticalAlignment = 2 : .Cells(94, 29).HorizontalAlignment = 3 : .Cells(94, 29).Font = FontNormal
            ' The test date is passed through vbFormat with the pattern "0000-00-00", which has
            ' four, two and two digit places joined by dashes. Its cell spans 10 columns, 37-46,
            ' wider than the 3-wide value cells used for the lab values.
            .AddSpanCell(94, 37, 1, 10) : .Cells(94, 37).Value = vbFormat(oldlR.HbA1cTestDate, "0000-00-00") : .Cells(94, 37).VerticalAlignment = 2 : .Cells(94, 37).HorizontalAlignment = 2 : .Cells(94, 37).Font = FontNormal

            ' Diseases b-g fill row 95 from DiseaseFlags(2) to (7). Box columns 2, 9, 16, 25,
            ' 32 and 39 are reused on rows 96 to 100, so labels line up as columns.
            cX = "□" : If oldlR.DiseaseFlags(2) = 1 Then cX = "▣"
            .AddSpanCell(95, 2, 1, 1) : .Cells(95, 2).Value = cX : .Cells(95, 2).VerticalAlignment = 2 : .Cells(95, 2).HorizontalAlignment = 2 : .Cells(95, 2).Font = FontNormal
            .AddSpanCell(95, 3, 1, 6) : .Cells(95, 3).Value = "b. 고혈압" : .Cells(95, 3).VerticalAlignment = 2 : .Cells(95, 3).HorizontalAlignment = 1 : .Cells(95, 3).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(3) = 1 Then cX = "▣"
            .AddSpanCell(95, 9, 1, 1) : .Cells(95, 9).Value = cX : .Cells(95, 9).VerticalAlignment = 2 : .Cells(95, 9).HorizontalAlignment = 2 : .Cells(95, 9).Font = FontNormal
            .AddSpanCell(95, 10, 1, 6) : .Cells(95, 10).Value = "c. 요로감염" : .Cells(95, 10).VerticalAlignment = 2 : .Cells(95, 10).HorizontalAlignment = 1 : .Cells(95, 10).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(4) = 1 Then cX = "▣"
            .AddSpanCell(95, 16, 1, 1) : .Cells(95, 16).Value = cX : .Cells(95, 16).VerticalAlignment = 2 : .Cells(95, 16).HorizontalAlignment = 2 : .Cells(95, 16).Font = FontNormal
            .AddSpanCell(95, 17, 1, 8) : .Cells(95, 17).Value = "d. 말초혈관질환" : .Cells(95, 17).VerticalAlignment = 2 : .Cells(95, 17).HorizontalAlignment = 1 : .Cells(95, 17).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(5) = 1 Then cX = "▣"
            .AddSpanCell(95, 25, 1, 1) : .Cells(95, 25).Value = cX : .Cells(95, 25).VerticalAlignment = 2 : .Cells(95, 25).HorizontalAlignment = 2 : .Cells(95, 25).Font = FontNormal
            .AddSpanCell(95, 26, 1, 6) : .Cells(95, 26).Value = "e. 하지마비" : .Cells(95, 26).VerticalAlignment = 2 : .Cells(95, 26).HorizontalAlignment = 1 : .Cells(95, 26).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(6) = 1 Then cX = "▣"
            .AddSpanCell(95, 32, 1, 1) : .Cells(95, 32).Value = cX : .Cells(95, 32).VerticalAlignment = 2 : .Cells(95, 32).HorizontalAlignment = 2 : .Cells(95, 32).Font = FontNormal
            .AddSpanCell(95, 33, 1, 6) : .Cells(95, 33).Value = "f. 사지마비" : .Cells(95, 33).VerticalAlignment = 2 : .Cells(95, 33).HorizontalAlignment = 1 : .Cells(95, 33).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(7) = 1 Then cX = "▣"
            .AddSpanCell(95, 39, 1, 1) : .Cells(95, 39).Value = cX : .Cells(95, 39).VerticalAlignment = 2 : .Cells(95, 39).HorizontalAlignment = 2 : .Cells(95, 39).Font = FontNormal
            .AddSpanCell(95, 40, 1, 8) : .Cells(95, 40).Value = "g. 편마비" : .Cells(95, 40).VerticalAlignment = 2 : .Cells(95, 40).HorizontalAlignment = 1 : .Cells(95, 40).Font = FontNormal

            ' Row 96 holds five options, h to l, at box columns 2, 9, 16, 25 and 32. Option l's
            ' label spans 16 columns (33-48) for its longer text, so no box is placed at column 39
            ' on this row.
            cX = "□" : If oldlR.DiseaseFlags(8) = 1 Then cX = "▣"
            .AddSpanCell(96, 2, 1, 1) : .Cells(96, 2).Value = cX : .Cells(96, 2).VerticalAlignment = 2 : .Cells(96, 2).HorizontalAlignment = 2 : .Cells(96, 2).Font = FontNormal
            .AddSpanCell(96, 3, 1, 6) : .Cells(96, 3).Value = "h. 뇌성마비" : .Cells(96, 3).VerticalAlignment = 2 : .Cells(96, 3).HorizontalAlignment = 1 : .Cells(96, 3).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(9) = 1 Then cX = "▣"
            .AddSpanCell(96, 9, 1, 1) : .Cells(96, 9).Value = cX : .Cells(96, 9).VerticalAlignment = 2 : .Cells(96, 9).HorizontalAlignment = 2 : .Cells(96, 9).Font = FontNormal
            .AddSpanCell(96, 10, 1, 6) : .Cells(96, 10).Value = "i. 뇌혈관질환" : .Cells(96, 10).VerticalAlignment = 2 : .Cells(96, 10).HorizontalAlignment = 1 : .Cells(96, 10).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(10) = 1 Then cX = "▣"
            .AddSpanCell(96, 16, 1, 1) : .Cells(96, 16).Value = cX : .Cells(96, 16).VerticalAlignment = 2 : .Cells(96, 16).HorizontalAlignment = 2 : .Cells(96, 16).Font = FontNormal
            .AddSpanCell(96, 17, 1, 8) : .Cells(96, 17).Value = "j. 파킨슨병(G20)" : .Cells(96, 17).VerticalAlignment = 2 : .Cells(96, 17).HorizontalAlignment = 1 : .Cells(96, 17).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(11) = 1 Then cX = "▣"
            .AddSpanCell(96, 25, 1, 1) : .Cells(96, 25).Value = cX : .Cells(96, 25).VerticalAlignment = 2 : .Cells(96, 25).HorizontalAlignment = 2 : .Cells(96, 25).Font = FontNormal
            .AddSpanCell(96, 26, 1, 6) : .Cells(96, 26).Value = "k. 척수손상" : .Cells(96, 26).VerticalAlignment = 2 : .Cells(96, 26).HorizontalAlignment = 1 : .Cells(96, 26).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(12) = 1 Then cX = "▣"
            .AddSpanCell(96, 32, 1, 1) : .Cells(96, 32).Value = cX : .Cells(96, 32).VerticalAlignment = 2 : .Cells(96, 32).HorizontalAlignment = 2 : .Cells(96, 32).Font = FontNormal
            .AddSpanCell(96, 33, 1, 16) : .Cells(96, 33).Value = "l. 중증근무력증 및 기타 근신경 장애(G70)" : .Cells(96, 33).VerticalAlignment = 2 : .Cells(96, 33).HorizontalAlignment = 1 : .Cells(96, 33).Font = FontNormal

            ' Row 97 holds four options, m to p. Option m's label spans 13 columns (3-15), which
            ' covers column 9, so the next box starts at 16.
            cX = "□" : If oldlR.DiseaseFlags(13) = 1 Then cX = "▣"
            .AddSpanCell(97, 2, 1, 1) : .Cells(97, 2).Value = cX : .Cells(97, 2).VerticalAlignment = 2 : .Cells(97, 2).HorizontalAlignment = 2 : .Cells(97, 2).Font = FontNormal
            .AddSpanCell(97, 3, 1, 13) : .Cells(97, 3).Value = "m. 근육의 원발성 장애(G71)" : .Cells(97, 3).VerticalAlignment = 2 : .Cells(97, 3).HorizontalAlignment = 1 : .Cells(97, 3).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(14) = 1 Then cX = "▣"
            .AddSpanCell(97, 16, 1, 1) : .Cells(97, 16).Value = cX : .Cells(97, 16).VerticalAlignment = 2 : .Cells(97, 16).HorizontalAlignment = 2 : .Cells(97, 16).Font = FontNormal
            .AddSpanCell(97, 17, 1, 8) : .Cells(97, 17).Value = "n. 다발경화증(G35)" : .Cells(97, 17).VerticalAlignment = 2 : .Cells(97, 17).HorizontalAlignment = 1 : .Cells(97, 17).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(15) = 1 Then cX = "▣"
            .AddSpanCell(97, 25, 1, 1) : .Cells(97, 25).Value = cX : .Cells(97, 25).VerticalAlignment = 2 : .Cells(97, 25).HorizontalAlignment = 2 : .Cells(97, 25).Font = FontNormal
            .AddSpanCell(97, 26, 1, 6) : .Cells(97, 26).Value = "o. 헌팅톤병(G10)" : .Cells(97, 26).VerticalAlignment = 2 : .Cells(97, 26).HorizontalAlignment = 1 : .Cells(97, 26).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(16) = 1 Then cX = "▣"
            .AddSpanCell(97, 32, 1, 1) : .Cells(97, 32).Value = cX : .Cells(97, 32).VerticalAlignment = 2 : .Cells(97, 32).HorizontalAlignment = 2 : .Cells(97, 32).Font = FontNormal
            .AddSpanCell(97, 33, 1, 16) : .Cells(97, 33).Value = "p. 유전성 운동실조(G11)" : .Cells(97, 33).VerticalAlignment = 2 : .Cells(97, 33).HorizontalAlignment = 1 : .Cells(97, 33).Font = FontNormal

            ' Row 98 holds only q and r. Option r's 32-wide label runs from column 17 to 48, all
            ' the width left on the row.
            cX = "□" : If oldlR.DiseaseFlags(17) = 1 Then cX = "▣"
            .AddSpanCell(98, 2, 1, 1) : .Cells(98, 2).Value = cX : .Cells(98, 2).VerticalAlignment = 2 : .Cells(98, 2).HorizontalAlignment = 2 : .Cells(98, 2).Font = FontNormal
            .AddSpanCell(98, 3, 1, 13) : .Cells(98, 3).Value = "q. 척수성 근육취축 및 관련 증후군(G12)" : .Cells(98, 3).VerticalAlignment = 2 : .Cells(98, 3).HorizontalAlignment = 1 : .Cells(98, 3).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(18) = 1 Then cX = "▣"
            .AddSpanCell(98, 16, 1, 1) : .Cells(98, 16).Value = cX : .Cells(98, 16).VerticalAlignment = 2 : .Cells(98, 16).HorizontalAlignment = 2 : .Cells(98, 16).Font = FontNormal
            .AddSpanCell(98, 17, 1, 32) : .Cells(98, 17).Value = "r. 달리 분류된 질환에서의 일차적으로 중추신경계통에 영향을 주는 전신 위축(G13)" : .Cells(98, 17).VerticalAlignment = 2 : .Cells(98, 17).HorizontalAlignment = 1 : .Cells(98, 17).Font = FontNormal

            ' Row 99 holds s, t and u at box columns 2, 16 and 32. Option t's label spans 15
            ' columns, 17-31, and ends just before u's box.
            cX = "□" : If oldlR.DiseaseFlags(19) = 1 Then cX = "▣"
            .AddSpanCell(99, 2, 1, 1) : .Cells(99, 2).Value = cX : .Cells(99, 2).VerticalAlignment = 2 : .Cells(99, 2).HorizontalAlignment = 2 : .Cells(99, 2).Font = FontNormal
            .AddSpanCell(99, 3, 1, 13) : .Cells(99, 3).Value = "s. 진행성 핵상성 안근마비(G23.1)" : .Cells(99, 3).VerticalAlignment = 2 : .Cells(99, 3).HorizontalAlignment = 1 : .Cells(99, 3).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(20) = 1 Then cX = "▣"
            .AddSpanCell(99, 16, 1, 1) : .Cells(99, 16).Value = cX : .Cells(99, 16).VerticalAlignment = 2 : .Cells(99, 16).HorizontalAlignment = 2 : .Cells(99, 16).Font = FontNormal
            .AddSpanCell(99, 17, 1, 15) : .Cells(99, 17).Value = "t. 중추 신경계통의 비정형바이러스 감염(A81)" : .Cells(99, 17).VerticalAlignment = 2 : .Cells(99, 17).HorizontalAlignment = 1 : .Cells(99, 17).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(21) = 1 Then cX = "▣"
            .AddSpanCell(99, 32, 1, 1) : .Cells(99, 32).Value = cX : .Cells(99, 32).VerticalAlignment = 2 : .Cells(99, 32).HorizontalAlignment = 2 : .Cells(99, 32).Font = FontNormal
            .AddSpanCell(99, 33, 1, 16) : .Cells(99, 33).Value = "u. 아급성 괴사성 뇌병증[리이증후군](G31.81)" : .Cells(99, 33).VerticalAlignment = 2 : .Cells(99, 33).HorizontalAlignment = 1 : .Cells(99, 33).Font = FontNormal

            ' Row 100 holds the last two flags, v and w, which brings the count to 23: 1 on row
            ' 90, 6 on row 95, 5 on row 96, 4 on row 97, 2 on row 98, 3 on row 99 and 2 here.
            cX = "□" : If oldlR.DiseaseFlags(22) = 1 Then cX = "▣"
            .AddSpanCell(100, 2, 1, 1) : .Cells(100, 2).Value = cX : .Cells(100, 2).VerticalAlignment = 2 : .Cells(100, 2).HorizontalAlignment = 2 : .Cells(100, 2).Font = FontNormal
            .AddSpanCell(100, 3, 1, 13) : .Cells(100, 3).Value = "v. 후천성면역결핍증" : .Cells(100, 3).VerticalAlignment = 2 : .Cells(100, 3).HorizontalAlignment = 1 : .Cells(100, 3).Font = FontNormal
            cX = "□" : If oldlR.DiseaseFlags(23) = 1 Then cX = "▣"
            .AddSpanCell(100, 16, 1, 1) : .Cells(100, 16).Value = cX : .Cells(100, 16).VerticalAlignment = 2 : .Cells(100, 16).HorizontalAlignment = 2 : .Cells(100, 16).Font = FontNormal
            ' Option w ("해당사항 없음") is DiseaseFlags(23), filled from its own flag like every
            ' other disease. No other box is cleared or checked against it.
            .AddSpanCell(100, 17, 1, 32) : .Cells(100, 17).Value = "w. 해당사항 없음" : .Cells(100, 17).VerticalAlignment = 2 : .Cells(100, 17).HorizontalAlignment = 1 : .Cells(100, 17).Font = FontNormal

            ' Rows 102-104 below place their boxes only at columns 2, 16, 25 and 39, wherever each
            ' row's label widths leave room.
            .AddSpanCell(101, 1, 1, 48) : .Cells(101, 1).Value = "2. 영양관련 장애* (해당 항목에 모두 체크)" : .Cells(101, 1).VerticalAlignment = 2 : .Cells(101, 1).HorizontalAlignment = 1 : .Cells(101, 1).Font = FontBold
            ' The nutrition item uses NutritionDisorderFlags(1) to (8) for options a-h. A box is
            ' filled only on a value of 1, several may be filled, and the array must reach index
            ' 8.
            cX = "□" : If oldlR.NutritionDisorderFlags(1) = 1 Then cX = "▣"
            ' Row 102 holds a, b and c at box columns 2, 16 and 25. Option c's label runs 22
            ' columns, 26-47.
            .AddSpanCell(102, 2, 1, 1) : .Cells(102, 2).Value = cX : .Cells(102, 2).VerticalAlignment = 2 : .Cells(102, 2).HorizontalAlignment = 2 : .Cells(102, 2).Font = FontNormal
            .AddSpanCell(102, 3, 1, 13) : .Cells(102, 3).Value = "a. 콰시오르코르(E40)" : .Cells(102, 3).VerticalAlignment = 2 : .Cells(102, 3).HorizontalAlignment = 1 : .Cells(102, 3).Font = FontNormal
            cX = "□" : If oldlR.NutritionDisorderFlags(2) = 1 Then cX = "▣"
            .AddSpanCell(102, 16, 1, 1) : .Cells(102, 16).Value = cX : .Cells(102, 16).VerticalAlignment = 2 : .Cells(102, 16).HorizontalAlignment = 2 : .Cells(102, 16).Font = FontNormal
            .AddSpanCell(102, 17, 1, 8) : .Cells(102, 17).Value = "b. 영양성 소모증(E41)" : .Cells(102, 17).VerticalAlignment = 2 : .Cells(102, 17).HorizontalAlignment = 1 : .Cells(102, 17).Font = FontNormal
            cX = "□" : If oldlR.NutritionDisorderFlags(3) = 1 Then cX = "▣"
            .AddSpanCell(102, 25, 1, 1) : .Cells(102, 25).Value = cX : .Cells(102, 25).VerticalAlignment = 2 : .Cells(102, 25).HorizontalAlignment = 2 : .Cells(102, 25).Font = FontNormal
            .AddSpanCell(102, 26, 1, 22) : .Cells(102, 26).Value = "c. 소모성 콰시오르코르(E42)" : .Cells(102, 26).VerticalAlignment = 2 : .Cells(102, 26).HorizontalAlignment = 1 : .Cells(102, 26).Font = FontNormal

            ' Row 103 holds only d and e, at box columns 2 and 25. Each has a 22-wide label
            ' because these texts are longer than those on row 102.
            cX = "□" : If oldlR.NutritionDisorderFlags(4) = 1 Then cX = "▣"
            .AddSpanCell(103, 2, 1, 1) : .Cells(103, 2).Value = cX : .Cells(103, 2).VerticalAlignment = 2 : .Cells(103, 2).HorizontalAlignment = 2 : .Cells(103, 2).Font = FontNormal
            .AddSpanCell(103, 3, 1, 22) : .Cells(103, 3).Value = "d. 상세불명의 중증 단백칼로리 영양실조(E43)" : .Cells(103, 3).VerticalAlignment = 2 : .Cells(103, 3).HorizontalAlignment = 1 : .Cells(103, 3).Font = FontNormal
            cX = "□" : If oldlR.NutritionDisorderFlags(5) = 1 Then cX = "▣"
            .AddSpanCell(103, 25, 1, 1) : .Cells(103, 25).Value = cX : .Cells(103, 25).VerticalAlignment = 2 : .Cells(103, 25).HorizontalAlignment = 2 : .Cells(103, 25).Font = FontNormal
            .AddSpanCell(103, 26, 1, 22) : .Cells(103, 26).Value = "e. 중등도 및 경도의 단백칼로리 영양실조(E44)" : .Cells(103, 26).VerticalAlignment = 2 : .Cells(103, 26).HorizontalAlignment = 1 : .Cells(103, 26).Font = FontNormal

            ' Row 104 holds f, g and h. Option g's label is 13 columns wide, 26-38, which leaves
            ' column 39 for h's box and 40-47 for its label.
            cX = "□" : If oldlR.NutritionDisorderFlags(6) = 1 Then cX = "▣"
            .AddSpanCell(104, 2, 1, 1) : .Cells(104, 2).Value = cX : .Cells(104, 2).VerticalAlignment = 2 : .Cells(104, 2).HorizontalAlignment = 2 : .Cells(104, 2).Font = FontNormal
            .AddSpanCell(104, 3, 1, 22) : .Cells(104, 3).Value = "f. 단백칼로리 영양실조로 인한 발육지체(E45)" : .Cells(104, 3).VerticalAlignment = 2 : .Cells(104, 3).HorizontalAlignment = 1 : .Cells(104, 3).Font = FontNormal
            cX = "□" : If oldlR.NutritionDisorderFlags(7) = 1 Then cX = "▣"
            .AddSpanCell(104, 25, 1, 1) : .Cells(104, 25).Value = cX : .Cells(104, 25).VerticalAlignment = 2 : .Cells(104, 25).HorizontalAlignment = 2 : .Cells(104, 25).Font = FontNormal
            .AddSpanCell(104, 26, 1, 13) : .Cells(104, 26).Value = "g. 상세불명의 단백칼로리 영양실조(E46)" : .Cells(104, 26).VerticalAlignment = 2 : .Cells(104, 26).HorizontalAlignment = 1 : .Cells(104, 26).Font = FontNormal
            ' As with the disease list, h is read only from its own flag at index 8, and the other
            ' nutrition boxes are filled independently of it.
            cX = "□" : If oldlR.NutritionDisorderFlags(8) = 1 Then cX = "▣"
            .AddSpanCell(104, 39, 1, 1) : .Cells(104, 39).Value = cX : .Cells(104, 39).VerticalAlignment = 2 : .Cells(104, 39).HorizontalAlignment = 2 : .Cells(104, 39).Font = FontNormal
            .AddSpanCell(104, 40, 1, 8) : .Cells(104, 40).Value = "h. 해당사항 없음" : .Cells(104, 40).VerticalAlignment = 2 : .Cells(104, 40).HorizontalAlignment = 1 : .Cells(104, 40).Font = FontNormal

        End With
    End Sub
End Class
End Namespace
