Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win

Imports ComPublic.clsPublic

Imports cspModComSpread.modComSpread
Imports cspModCommon.modEmrCommon
Imports cspModCommon.modFormAdmin
Imports cspModCommon.modFileMake

Namespace dalnoRen
Partial Public Class FrmLtcDrgPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills rows 106 to 169 of the active sheet with sections G to K and the nurse's signature
    ''' block. Every item sits at a fixed row and column on a 48-column grid, so moving one item
    ''' means checking the spans beside it. Cells are only written, never cleared: a box that is not
    ''' ticked and a grid cell that gets no tick keep whatever value they already held.
    ''' </summary>
    Private Sub ldlListFormDisplayPage3(ByVal oldlR As Structures.emrLtcDrgListRecord)
        ' painItem indexes PainScores (1 to 3) and painRow is the matching sheet row (112 to 114). The two
        ' advance together in the pain loop.
        Dim painItem As Long
        Dim painRow As Long
        ' sStr holds the glyph for the one option about to be drawn. It is written to that
        ' option's box cell and then reset for the next option, so its value never carries past a
        ' single option.
        Dim sStr As String
        ' ftTitle is used for question titles and also for the tick marks in the pain grid, so
        ' changing it changes both.
        Dim ftTitle As New System.Drawing.Font("돋움", 9, FontStyle.Bold)
        ' ftData is the plain 9-point font for every box glyph, option label and printed value
        ' below. All those cells share this one instance, so changing its size or face here
        ' changes them all at once. The section headers and the underlined site prompts build
        ' their own Font objects and are not affected.
        Dim ftData As New System.Drawing.Font("돋움", 9)
        Dim mf As SheetView
        ' All cell writes go through mf, the sheet that is active when this routine starts. The
        ' BorderSet calls read sprList.ActiveSheet again instead of using mf. Spans, values and
        ' borders therefore land on the same sheet only while the active sheet stays the same for
        ' the whole routine.
        mf = sprList.ActiveSheet

        ' Section headers span two rows across all 48 columns, with one blank row (108 here)
        ' before the first question. The BorderSet box covers exactly the span rows, so the span
        ' and the box must change together.
        mf.AddSpanCell(106, 1, 2, 48)
        ' The header text goes only into the top-left cell of the 2 by 48 span. The span makes it
        ' show across rows 106 and 107, and vertical centring places it midway between them.
        mf.Cells(106, 1).Value = "G. 건 강 상 태"
        mf.Cells(106, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(106, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        ' Each section header builds its own 11-point bold Font rather than sharing one, so G, H,
        ' I, J and K can be restyled separately.
        mf.Cells(106, 1).Font = New System.Drawing.Font("돋움", 11, FontStyle.Bold)
        ' The same call pattern, with all four flags True, outlines every section header and both
        ' grids. The rules inside the grids use other flag patterns.
        Call BorderSet(sprList.ActiveSheet, 106, 1, 107, 48, Nothing, True, True, True, True)


        '1. 문제상황
        mf.AddSpanCell(109, 1, 1, 14)
        ' The title takes columns 1 to 14 and the options start at column 16. Each option is a
        ' one-column box followed by its label span. The next box sits at the label column plus
        ' the label width, e.g. 17 + 2 = 19 and 20 + 3 = 23.
        mf.Cells(109, 1).Value = "1. 문제상황* (해당 항목에 모두 체크)"
        ' Titles and option labels are left-aligned and vertically centred. The one-column boxes
        ' are centred both ways, so the glyph sits in the middle of its cell.
        mf.Cells(109, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(109, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        ' Question titles take ftTitle, the bold face, so they stand apart from the option labels
        ' and values written in ftData.
        mf.Cells(109, 1).Font = ftTitle

        ' sStr is reset to the empty box before every test. Without the reset, a tick from the
        ' previous option would carry into this one.
        sStr = "□"
        ' This is a multi-select question: each flag is tested on its own, and only a value of
        ' exactly 1 ticks the box. Any other value leaves it empty. Indexes 1 to 5 are read and
        ' element 0 is never used, so HealthProblemFlags needs at least six elements or the access
        ' throws.
        If oldlR.HealthProblemFlags(1) = 1 Then
            ' The filled glyph marks a chosen option and the hollow one an unchosen option. Both
            ' are ordinary text values, so a box cell holds a one-character string rather than a
            ' check-box cell type.
            sStr = "▣"
        End If

        ' A 1 by 1 span covers only column 16. The box stays a separate cell from the label span
        ' that begins at column 17.
        mf.AddSpanCell(109, 16, 1, 1)
        ' The glyph written at column 16 reflects only HealthProblemFlags(1), because the next
        ' option resets sStr before testing its own flag.
        mf.Cells(109, 16).Value = sStr
        mf.Cells(109, 16).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(109, 16).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(109, 16).Font = ftData

        ' Label a covers columns 17 and 18. Widening it means shifting box b at 19, and every
        ' later box and label on sheet row 109, by the same amount, or the spans would overlap.
        mf.AddSpanCell(109, 17, 1, 2)
        mf.Cells(109, 17).Value = "a. 열"
        mf.Cells(109, 17).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(109, 17).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(109, 17).Font = ftData

        sStr = "□"
        If oldlR.HealthProblemFlags(2) = 1 Then
            sStr = "▣"
        End If

        ' Box b sits at 19, the first column after label a (17 + 2).
        mf.AddSpanCell(109, 19, 1, 1)
        mf.Cells(109, 19).Value = sStr
        mf.Cells(109, 19).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(109, 19).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(109, 19).Font = ftData

        ' Label b covers 20 to 22, which puts box c at 23.
        mf.AddSpanCell(109, 20, 1, 3)
        mf.Cells(109, 20).Value = "b. 탈수"
        mf.Cells(109, 20).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(109, 20).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(109, 20).Font = ftData

        sStr = "□"
        If oldlR.HealthProblemFlags(3) = 1 Then
            sStr = "▣"
        End If

        ' Box c at 23 is followed by label c at 24 to 26, which places box d at 27.
        mf.AddSpanCell(109, 23, 1, 1)
        mf.Cells(109, 23).Value = sStr
        mf.Cells(109, 23).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(109, 23).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(109, 23).Font = ftData

        mf.AddSpanCell(109, 24, 1, 3)
        mf.Cells(109, 24).Value = "c. 구토"
        mf.Cells(109, 24).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(109, 24).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(109, 24).Font = ftData

        sStr = "□"
        If oldlR.HealthProblemFlags(4) = 1 Then
            sStr = "▣"
        End If

        ' Box d at 27 equals 24 + 3, right after label c.
        mf.AddSpanCell(109, 27, 1, 1)
        mf.Cells(109, 27).Value = sStr
        mf.Cells(109, 27).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(109, 27).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(109, 27).Font = ftData

        ' Label d is the widest on the row, covering 28 to 32, so box e moves to 33.
        mf.AddSpanCell(109, 28, 1, 5)
        mf.Cells(109, 28).Value = "d. 체내출혈"
        mf.Cells(109, 28).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(109, 28).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(109, 28).Font = ftData

        sStr = "□"
        If oldlR.HealthProblemFlags(5) = 1 Then
            sStr = "▣"
        End If

        ' Box e at 33 equals 28 + 5.
        mf.AddSpanCell(109, 33, 1, 1)
        mf.Cells(109, 33).Value = sStr
        mf.Cells(109, 33).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(109, 33).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(109, 33).Font = ftData

        ' Label e covers 34 to 41. Sheet row 109 therefore ends at column 41, and columns 42 to 48
        ' receive nothing from this question.
        mf.AddSpanCell(109, 34, 1, 8)
        ' "None of the above" is just HealthProblemFlags(5). Nothing here clears a to d when it is
        ' set; the sheet prints whatever flags are stored.
        mf.Cells(109, 34).Value = "e. 해당사항 없음"
        mf.Cells(109, 34).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(109, 34).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(109, 34).Font = ftData

        '2. 통증의 강도 및 빈도
        mf.AddSpanCell(110, 1, 1, 48)
        ' The question title spans the full width, but the grid below it only reaches column 39.
        mf.Cells(110, 1).Value = "2. 통증의 강도 및 빈도* (해당 칸에 '√'표시)"
        mf.Cells(110, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(110, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(110, 1).Font = ftTitle

        mf.AddSpanCell(111, 1, 1, 12)
        ' Grid layout: the label takes columns 1 to 12, followed by three 9-column answer blocks
        ' starting at columns 13, 22 and 31.
        mf.Cells(111, 1).Value = "항 목"
        ' The header row of the grid centres its labels in each span, while the three item rows
        ' below left-align theirs.
        mf.Cells(111, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(111, 1).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(111, 1).Font = ftData

        ' This header covers 13 to 21, the same span the loop merges for a score of 0, so each
        ' tick falls under its heading.
        mf.AddSpanCell(111, 13, 1, 9)
        mf.Cells(111, 13).Value = "통증 없음"
        mf.Cells(111, 13).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(111, 13).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(111, 13).Font = ftData

        ' The second header covers 22 to 30 and lines up with the span ticked for a score of 1.
        mf.AddSpanCell(111, 22, 1, 9)
        mf.Cells(111, 22).Value = "통증은 있으나 매일은 아님"
        mf.Cells(111, 22).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(111, 22).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(111, 22).Font = ftData

        ' The third header covers 31 to 39 and lines up with the span ticked for a score of 2.
        ' Column 39 is also where the outer border of the grid stops.
        mf.AddSpanCell(111, 31, 1, 9)
        mf.Cells(111, 31).Value = "매일 통증이 있음"
        mf.Cells(111, 31).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(111, 31).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(111, 31).Font = ftData

        mf.AddSpanCell(112, 1, 1, 12)
        ' Item labels start with two spaces, which indents them inside the left-aligned 12-column
        ' span. The centred header above has no such padding.
        mf.Cells(112, 1).Value = "  a. 경미한 통증"
        mf.Cells(112, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(112, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(112, 1).Font = ftData

        mf.AddSpanCell(113, 1, 1, 12)
        mf.Cells(113, 1).Value = "  b. 중등도의 통증"
        mf.Cells(113, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(113, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(113, 1).Font = ftData

        mf.AddSpanCell(114, 1, 1, 12)
        mf.Cells(114, 1).Value = "  c. 격렬하거나 참을 수 없는 통증"
        mf.Cells(114, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(114, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(114, 1).Font = ftData

        ' The loop tests at the bottom, so the body runs for rows 112, 113 and 114 with painItem = 1, 2
        ' and 3, exactly three passes. PainScores must have an element at index 3.
        painItem = 0
        painRow = 112
        Do
            ' The increment comes first in the body, so the first pass reads PainScores(1) rather
            ' than PainScores(0). With painRow starting at 112, painItem equals painRow minus 111
            ' on every pass.
            painItem = painItem + 1
            ' Each block is merged even when it gets no tick, so the grid keeps its shape for the
            ' borders drawn after the loop.
            mf.AddSpanCell(painRow, 13, 1, 9)
            ' A score of 0, 1 or 2 ticks the block at column 13, 22 or 31. Any other score leaves
            ' the whole row blank.
            If oldlR.PainScores(painItem) = 0 Then
                ' Example: PainScores(1 to 3) = 0, 2, 5. Sheet row 112 gets a tick at column 13
                ' and row 113 at column 31. Row 114 gets none, because 5 matches none of the three
                ' tests.
                mf.Cells(painRow, 13).Value = "√"
                mf.Cells(painRow, 13).VerticalAlignment = CellVerticalAlignment.Center
                mf.Cells(painRow, 13).HorizontalAlignment = CellHorizontalAlignment.Center
                ' Ticks use ftTitle, so they print bold, unlike the plain box glyphs in the
                ' checkbox rows.
                mf.Cells(painRow, 13).Font = ftTitle
            End If

            mf.AddSpanCell(painRow, 22, 1, 9)
            ' The three tests are separate If blocks. Each compares the same score with a
            ' different constant, so at most one block per row receives a tick.
            If oldlR.PainScores(painItem) = 1 Then
                mf.Cells(painRow, 22).Value = "√"
                mf.Cells(painRow, 22).VerticalAlignment = CellVerticalAlignment.Center
                mf.Cells(painRow, 22).HorizontalAlignment = CellHorizontalAlignment.Center
                mf.Cells(painRow, 22).Font = ftTitle
            End If

            mf.AddSpanCell(painRow, 31, 1, 9)
            If oldlR.PainScores(painItem) = 2 Then
                mf.Cells(painRow, 31).Value = "√"
                mf.Cells(painRow, 31).VerticalAlignment = CellVerticalAlignment.Center
                mf.Cells(painRow, 31).HorizontalAlignment = CellHorizontalAlignment.Center
                mf.Cells(painRow, 31).Font = ftTitle
            End If

            ' Only painRow drives the exit test. To move the grid, change the start row, the 114
            ' in the test and the border rows together; painItem counts 1 to 3 on its own.
            painRow = painRow + 1
        Loop Until painRow > 114

        ' The outer box covers rows 111 to 114 and columns 1 to 39; 39 is the last column of the
        ' block at 31 (31 + 9 - 1).
        Call BorderSet(sprList.ActiveSheet, 111, 1, 114, 39, Nothing, True, True, True, True)
        ' 12, 21 and 30 are the last columns of the label span (1 + 12 - 1), the first block (13 +
        ' 9 - 1) and the second block (22 + 9 - 1). The block ending at 39 is closed by the outer
        ' box.
        Dim iArr As Integer() = New Integer() {12, 21, 30}
        Dim k As Integer, kCol As Integer
        For k = 0 To iArr.Length - 1
            ' kCol is 12, 21 and 30 in turn. Each call uses the flag pattern marked as vertical,
            ' drawing one line over rows 111 to 114 at that column. The lines separate the label
            ' from the first block, the first block from the second, and the second from the
            ' third.
            kCol = iArr(k)
            Call BorderSet(sprList.ActiveSheet, 111, kCol, 114, kCol, Nothing, False, False, True, False) '세로
        Next
        ' Only rows 111 to 113 get a rule of their own, because the bottom of row 114 is the edge
        ' of the outer box.
        For k = 111 To 113
            ' Each pass uses the pattern marked as horizontal across columns 1 to 39. The passes
            ' rule under header row 111, then between items a and b, then between items b and c.
            Call BorderSet(sprList.ActiveSheet, k, 1, k, 39, Nothing, False, False, False, True) '가로
        Next

        '3. 낙상
        mf.AddSpanCell(115, 1, 1, 5)
        ' Single-choice rows use boxes at columns 29, 35 and 39, with labels at 30, 36 and 40.
        ' Later yes/no rows reuse these columns so the answers line up down the page.
        mf.Cells(115, 1).Value = "3. 낙상 여부*"
        mf.Cells(115, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(115, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(115, 1).Font = ftTitle

        ' The sub-question text covers 7 to 28 and ends just before box 0 at 29. Column 6 stays
        ' empty between the title and the sub-question.
        mf.AddSpanCell(115, 7, 1, 22)
        mf.Cells(115, 7).Value = "a. 지난 30일 이내에 낙상 있었습니까?"
        mf.Cells(115, 7).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(115, 7).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(115, 7).Font = ftData

        sStr = "□"
        ' This answer comes from FallPast30DaysCode: 0 is no, 1 is yes, 2 is cannot tell. At most one
        ' box is ticked, and a value outside 0 to 2 leaves all three empty.
        If oldlR.FallPast30DaysCode = 0 Then
            ' Example: FallPast30DaysCode = 1. The test for 0 fails, so box 29 keeps the hollow
            ' glyph. The test for 1 ticks box 35. The test for 2 fails, so box 39 stays hollow.
            sStr = "▣"
        End If

        mf.AddSpanCell(115, 29, 1, 1)
        mf.Cells(115, 29).Value = sStr
        mf.Cells(115, 29).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(115, 29).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(115, 29).Font = ftData

        ' Label 0 covers 30 to 34, so box 1 sits at 35. Label 1 covers 36 to 38, so box 2 sits at
        ' 39.
        mf.AddSpanCell(115, 30, 1, 5)
        mf.Cells(115, 30).Value = "0. 아니오"
        mf.Cells(115, 30).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(115, 30).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(115, 30).Font = ftData

        sStr = "□"
        If oldlR.FallPast30DaysCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(115, 35, 1, 1)
        mf.Cells(115, 35).Value = sStr
        mf.Cells(115, 35).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(115, 35).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(115, 35).Font = ftData

        mf.AddSpanCell(115, 36, 1, 3)
        mf.Cells(115, 36).Value = "1. 예"
        mf.Cells(115, 36).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(115, 36).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(115, 36).Font = ftData

        sStr = "□"
        If oldlR.FallPast30DaysCode = 2 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(115, 39, 1, 1)
        mf.Cells(115, 39).Value = sStr
        mf.Cells(115, 39).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(115, 39).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(115, 39).Font = ftData

        ' Label 2 covers 40 to 45, the rightmost columns used by the three-answer rows.
        mf.AddSpanCell(115, 40, 1, 6)
        mf.Cells(115, 40).Value = "2. 확인불가"
        mf.Cells(115, 40).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(115, 40).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(115, 40).Font = ftData

        ' Sheet row 116 repeats row 115 column for column and differs only in its text and in the
        ' field it tests. A layout change to one of these rows should be copied to the other.
        mf.AddSpanCell(116, 7, 1, 22)
        mf.Cells(116, 7).Value = "b. 지난 30일에서 180일 사이에 낙상 있었습니까?"
        mf.Cells(116, 7).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(116, 7).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(116, 7).Font = ftData

        sStr = "□"
        ' The 30-to-180-day answer comes from Fall31To180DaysCode and uses the same 0, 1, 2 coding.
        If oldlR.Fall31To180DaysCode = 0 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(116, 29, 1, 1)
        mf.Cells(116, 29).Value = sStr
        mf.Cells(116, 29).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(116, 29).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(116, 29).Font = ftData

        mf.AddSpanCell(116, 30, 1, 5)
        mf.Cells(116, 30).Value = "0. 아니오"
        mf.Cells(116, 30).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(116, 30).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(116, 30).Font = ftData

        sStr = "□"
        If oldlR.Fall31To180DaysCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(116, 35, 1, 1)
        mf.Cells(116, 35).Value = sStr
        mf.Cells(116, 35).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(116, 35).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(116, 35).Font = ftData

        mf.AddSpanCell(116, 36, 1, 3)
        mf.Cells(116, 36).Value = "1. 예"
        mf.Cells(116, 36).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(116, 36).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(116, 36).Font = ftData

        sStr = "□"
        If oldlR.Fall31To180DaysCode = 2 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(116, 39, 1, 1)
        mf.Cells(116, 39).Value = sStr
        mf.Cells(116, 39).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(116, 39).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(116, 39).Font = ftData

        mf.AddSpanCell(116, 40, 1, 6)
        mf.Cells(116, 40).Value = "2. 확인불가"
        mf.Cells(116, 40).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(116, 40).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(116, 40).Font = ftData

        ' The title of item 4 is kept to columns 1 to 5, because its answers start right after it.
        mf.AddSpanCell(117, 1, 1, 5)
        mf.Cells(117, 1).Value = "4. 말기 질환*"
        mf.Cells(117, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(117, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(117, 1).Font = ftTitle

        sStr = "□"
        ' This answer comes from TerminalIllnessCode and offers only 0 and 1. There is no "cannot tell" box,
        ' so a 2 ticks nothing.
        If oldlR.TerminalIllnessCode = 0 Then
            sStr = "▣"
        End If

        ' Item 4 has no sub-question text. Its two boxes therefore sit at 7 and 13 instead of 29
        ' and 35, and its answers do not line up with the rows above.
        mf.AddSpanCell(117, 7, 1, 1)
        mf.Cells(117, 7).Value = sStr
        mf.Cells(117, 7).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(117, 7).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(117, 7).Font = ftData

        ' Label 0 covers 8 to 12, which places box 1 at 13. Label 1 then covers 14 to 16.
        mf.AddSpanCell(117, 8, 1, 5)
        mf.Cells(117, 8).Value = "0. 아니오"
        mf.Cells(117, 8).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(117, 8).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(117, 8).Font = ftData

        sStr = "□"
        If oldlR.TerminalIllnessCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(117, 13, 1, 1)
        mf.Cells(117, 13).Value = sStr
        mf.Cells(117, 13).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(117, 13).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(117, 13).Font = ftData

        mf.AddSpanCell(117, 14, 1, 3)
        mf.Cells(117, 14).Value = "1. 예"
        mf.Cells(117, 14).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(117, 14).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(117, 14).Font = ftData

        'H. 영양상태
        mf.AddSpanCell(119, 1, 2, 48)
        ' Header H occupies sheet rows 119 and 120. Row 118, between item 4 and this header, is
        ' left unwritten.
        mf.Cells(119, 1).Value = " H. 영 양 상 태"
        mf.Cells(119, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(119, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(119, 1).Font = New System.Drawing.Font("돋움", 11, FontStyle.Bold)
        ' As with G, the box matches the 2 by 48 span. Row 121 is left empty before the first
        ' question at row 122.
        Call BorderSet(sprList.ActiveSheet, 119, 1, 120, 48, Nothing, True, True, True, True)

        mf.AddSpanCell(122, 1, 1, 28)
        ' This title covers 1 to 28 with no separate sub-question span. It still ends just before
        ' box 29, so its answers line up with the falls rows.
        mf.Cells(122, 1).Value = "1. 물이나 음식물을 삼키기가 어렵습니까?"
        mf.Cells(122, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(122, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(122, 1).Font = ftTitle

        sStr = "□"
        ' The swallowing answer comes from SwallowingDifficultyCode, 0 or 1.
        If oldlR.SwallowingDifficultyCode = 0 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(122, 29, 1, 1)
        mf.Cells(122, 29).Value = sStr
        mf.Cells(122, 29).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(122, 29).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(122, 29).Font = ftData

        mf.AddSpanCell(122, 30, 1, 5)
        mf.Cells(122, 30).Value = "0. 아니오"
        mf.Cells(122, 30).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(122, 30).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(122, 30).Font = ftData

        sStr = "□"
        ' Only 0 and 1 have boxes here. A 2 or any other value leaves both hollow.
        If oldlR.SwallowingDifficultyCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(122, 35, 1, 1)
        mf.Cells(122, 35).Value = sStr
        mf.Cells(122, 35).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(122, 35).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(122, 35).Font = ftData

        mf.AddSpanCell(122, 36, 1, 3)
        mf.Cells(122, 36).Value = "1. 예"
        mf.Cells(122, 36).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(122, 36).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(122, 36).Font = ftData

        mf.AddSpanCell(123, 1, 1, 5)
        ' The weight title covers 1 to 5 and its sub-questions start at column 7, matching the
        ' layout of the falls item.
        mf.Cells(123, 1).Value = "2-1. 체중*"
        mf.Cells(123, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(123, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(123, 1).Font = ftTitle

        mf.AddSpanCell(123, 7, 1, 22)
        mf.Cells(123, 7).Value = "a. 환자평가표 작성기간에 체중 측정여부"
        mf.Cells(123, 7).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(123, 7).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(123, 7).Font = ftData

        sStr = "□"
        ' Whether weight was measured comes from WeightMeasuredCode, 0 or 1.
        If oldlR.WeightMeasuredCode = 0 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(123, 29, 1, 1)
        mf.Cells(123, 29).Value = sStr
        mf.Cells(123, 29).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(123, 29).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(123, 29).Font = ftData

        mf.AddSpanCell(123, 30, 1, 5)
        mf.Cells(123, 30).Value = "0. 아니오"
        mf.Cells(123, 30).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(123, 30).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(123, 30).Font = ftData

        sStr = "□"
        ' Example: WeightMeasuredCode = 1 leaves box 29 hollow and ticks box 35.
        If oldlR.WeightMeasuredCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(123, 35, 1, 1)
        mf.Cells(123, 35).Value = sStr
        mf.Cells(123, 35).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(123, 35).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(123, 35).Font = ftData

        mf.AddSpanCell(123, 36, 1, 3)
        mf.Cells(123, 36).Value = "1. 예"
        mf.Cells(123, 36).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(123, 36).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(123, 36).Font = ftData

        ' Sheet row 124 runs left to right as follows: label b at 7 to 14, "b-1." at 15 to 16, the
        ' weight at 17 to 19 and "Kg." at 20 to 21. Column 22 stays empty, then "b-2" takes 23 to
        ' 27 and the date takes 28 to 37.
        mf.AddSpanCell(124, 7, 1, 8)
        mf.Cells(124, 7).Value = "b. 측정한 경우 기재"
        mf.Cells(124, 7).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(124, 7).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(124, 7).Font = ftData

        mf.AddSpanCell(124, 15, 1, 2)
        mf.Cells(124, 15).Value = "b-1."
        mf.Cells(124, 15).VerticalAlignment = CellVerticalAlignment.Center
        ' Right alignment pushes "b-1." against the weight value that starts in the next column.
        mf.Cells(124, 15).HorizontalAlignment = CellHorizontalAlignment.Right
        mf.Cells(124, 15).Font = ftData

        mf.AddSpanCell(124, 17, 1, 3)
        ' BodyWeight is printed as stored, with no rounding or unit change; the "Kg." label
        ' follows in column 20. It is printed even when the answer above is 0, because nothing
        ' here blanks it.
        mf.Cells(124, 17).Value = oldlR.BodyWeight
        mf.Cells(124, 17).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(124, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(124, 17).Font = ftData

        mf.AddSpanCell(124, 20, 1, 2)
        ' The unit is fixed text and is not taken from the record.
        mf.Cells(124, 20).Value = "Kg."
        mf.Cells(124, 20).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(124, 20).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(124, 20).Font = ftData

        mf.AddSpanCell(124, 23, 1, 5)
        mf.Cells(124, 23).Value = "b-2. 측정일 :"
        mf.Cells(124, 23).VerticalAlignment = CellVerticalAlignment.Center
        ' Right alignment keeps the "b-2" label flush against the date span that begins at column
        ' 28.
        mf.Cells(124, 23).HorizontalAlignment = CellHorizontalAlignment.Right
        mf.Cells(124, 23).Font = ftData

        mf.AddSpanCell(124, 28, 1, 10)
        ' The pattern is laid out for an eight-digit year-month-day value, split 4-2-2 around the
        ' year, month and day suffixes. A value in another shape will not line up with those
        ' suffixes.
        mf.Cells(124, 28).Value = vbFormat(oldlR.WeightMeasureDate, "0000년 00월 00일")
        mf.Cells(124, 28).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(124, 28).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(124, 28).Font = ftData

        '2-2. 체중감소
        mf.AddSpanCell(125, 1, 1, 28)
        ' The weight-loss title covers 1 to 28, so its three answers reuse boxes 29, 35 and 39, as
        ' the falls rows do.
        mf.Cells(125, 1).Value = "2. 체중감소가 있습니까?"
        mf.Cells(125, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(125, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(125, 1).Font = ftTitle

        sStr = "□"
        ' The weight-loss answer comes from WeightLossCode: 0 is no, 1 is yes, 2 is cannot tell.
        If oldlR.WeightLossCode = 0 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(125, 29, 1, 1)
        mf.Cells(125, 29).Value = sStr
        mf.Cells(125, 29).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(125, 29).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(125, 29).Font = ftData

        mf.AddSpanCell(125, 30, 1, 5)
        mf.Cells(125, 30).Value = "0. 아니오"
        mf.Cells(125, 30).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(125, 30).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(125, 30).Font = ftData

        sStr = "□"
        If oldlR.WeightLossCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(125, 35, 1, 1)
        mf.Cells(125, 35).Value = sStr
        mf.Cells(125, 35).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(125, 35).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(125, 35).Font = ftData

        mf.AddSpanCell(125, 36, 1, 3)
        mf.Cells(125, 36).Value = "1. 예"
        mf.Cells(125, 36).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(125, 36).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(125, 36).Font = ftData

        sStr = "□"
        ' Example: WeightLossCode = 2 ticks only box 39. A 3 leaves all three boxes hollow.
        If oldlR.WeightLossCode = 2 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(125, 39, 1, 1)
        mf.Cells(125, 39).Value = sStr
        mf.Cells(125, 39).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(125, 39).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(125, 39).Font = ftData

        mf.AddSpanCell(125, 40, 1, 6)
        mf.Cells(125, 40).Value = "2. 확인불가"
        mf.Cells(125, 40).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(125, 40).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(125, 40).Font = ftData

        '3. 영양섭취방법
        mf.AddSpanCell(126, 1, 1, 8)
        ' The title of item 3 covers 1 to 8 and its sub-questions start at 9, two columns later
        ' than the sub-questions of other items at 7. Each sub-question span is 20 wide so that it
        ' still ends at 28.
        mf.Cells(126, 1).Value = "3. 영양섭취 방법*"
        mf.Cells(126, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(126, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(126, 1).Font = ftTitle

        mf.AddSpanCell(126, 9, 1, 20)
        mf.Cells(126, 9).Value = "a. 정맥영양을 하고 있습니까?"
        mf.Cells(126, 9).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(126, 9).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(126, 9).Font = ftData

        sStr = "□"
        ' Parenteral feeding comes from ParenteralNutritionCode and tube feeding from TubeFeedingCode, each 0
        ' or 1.
        If oldlR.ParenteralNutritionCode = 0 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(126, 29, 1, 1)
        mf.Cells(126, 29).Value = sStr
        mf.Cells(126, 29).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(126, 29).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(126, 29).Font = ftData

        mf.AddSpanCell(126, 30, 1, 5)
        mf.Cells(126, 30).Value = "0. 아니오"
        mf.Cells(126, 30).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(126, 30).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(126, 30).Font = ftData

        sStr = "□"
        If oldlR.ParenteralNutritionCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(126, 35, 1, 1)
        mf.Cells(126, 35).Value = sStr
        mf.Cells(126, 35).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(126, 35).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(126, 35).Font = ftData

        mf.AddSpanCell(126, 36, 1, 3)
        mf.Cells(126, 36).Value = "1. 예"
        mf.Cells(126, 36).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(126, 36).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(126, 36).Font = ftData

        mf.AddSpanCell(127, 9, 1, 20)
        mf.Cells(127, 9).Value = "b. 경관영양을 하고 있습니까?"
        mf.Cells(127, 9).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(127, 9).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(127, 9).Font = ftData

        sStr = "□"
        ' The two rows of item 3 are tested separately. For example, ParenteralNutritionCode = 0
        ' with TubeFeedingCode = 1 ticks box 29 on row 126 and box 35 on row 127.
        If oldlR.TubeFeedingCode = 0 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(127, 29, 1, 1)
        mf.Cells(127, 29).Value = sStr
        mf.Cells(127, 29).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(127, 29).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(127, 29).Font = ftData

        mf.AddSpanCell(127, 30, 1, 5)
        mf.Cells(127, 30).Value = "0. 아니오"
        mf.Cells(127, 30).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(127, 30).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(127, 30).Font = ftData

        sStr = "□"
        If oldlR.TubeFeedingCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(127, 35, 1, 1)
        mf.Cells(127, 35).Value = sStr
        mf.Cells(127, 35).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(127, 35).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(127, 35).Font = ftData

        mf.AddSpanCell(127, 36, 1, 3)
        mf.Cells(127, 36).Value = "1. 예"
        mf.Cells(127, 36).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(127, 36).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(127, 36).Font = ftData

        mf.AddSpanCell(128, 1, 1, 48)
        ' The condition in this title is not checked here. Rows 4a and 4b print whatever is
        ' stored, whatever the answers in item 3.
        mf.Cells(128, 1).Value = "4. 정맥 또는 경관을 통한 섭취* (☞ '3. 영양섭취 방법'중 하나라도 '1.예'인 경우만 응답)"
        mf.Cells(128, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(128, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(128, 1).Font = ftTitle

        ' Each sub-item of item 4 puts its text on one row, indented to column 2, and its options
        ' on the row below. The five or six option pairs then get a full row to themselves.
        mf.AddSpanCell(129, 2, 1, 48)
        mf.Cells(129, 2).Value = "a. 지난 3일 동안에 정맥 또는 경관으로 섭취한 칼로리의 비율(1일 평균)"
        mf.Cells(129, 2).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(129, 2).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(129, 2).Font = ftData

        sStr = "□"
        ' CalorieIntakeCode is compared as trimmed text, so surrounding spaces still match. A value such
        ' as "03" does not match "3", and an empty value ticks nothing. The codes run from 0 to 4.
        If Trim(oldlR.CalorieIntakeCode) = "0" Then
            sStr = "▣"
        End If

        mf.AddSpanCell(130, 3, 1, 1)
        ' Option boxes repeat every 7 columns (3, 10, 17, 24, 31), each with its label one column
        ' to the right.
        mf.Cells(130, 3).Value = sStr
        mf.Cells(130, 3).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(130, 3).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(130, 3).Font = ftData

        mf.AddSpanCell(130, 4, 1, 6)
        ' Label 0 covers 4 to 9, so box 1 falls at 10, which is 3 + 7.
        mf.Cells(130, 4).Value = "0. 없음"
        mf.Cells(130, 4).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(130, 4).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(130, 4).Font = ftData

        sStr = "□"
        ' Example: a stored " 2 " trims to "2", so only the third box at column 17 is ticked. A
        ' stored "25" or "two" matches none of the five tests, and all boxes stay hollow.
        If Trim(oldlR.CalorieIntakeCode) = "1" Then
            sStr = "▣"
        End If

        mf.AddSpanCell(130, 10, 1, 1)
        mf.Cells(130, 10).Value = sStr
        mf.Cells(130, 10).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(130, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(130, 10).Font = ftData

        mf.AddSpanCell(130, 11, 1, 6)
        ' Each label from 1 onward spans six columns and fills the gap to the next box exactly: 11
        ' to 16, 18 to 23, and so on.
        mf.Cells(130, 11).Value = "1. 1-25%"
        mf.Cells(130, 11).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(130, 11).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(130, 11).Font = ftData

        sStr = "□"
        If Trim(oldlR.CalorieIntakeCode) = "2" Then
            sStr = "▣"
        End If

        mf.AddSpanCell(130, 17, 1, 1)
        mf.Cells(130, 17).Value = sStr
        mf.Cells(130, 17).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(130, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(130, 17).Font = ftData

        mf.AddSpanCell(130, 18, 1, 6)
        mf.Cells(130, 18).Value = "2. 26-50%"
        mf.Cells(130, 18).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(130, 18).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(130, 18).Font = ftData

        sStr = "□"
        If Trim(oldlR.CalorieIntakeCode) = "3" Then
            sStr = "▣"
        End If

        mf.AddSpanCell(130, 24, 1, 1)
        mf.Cells(130, 24).Value = sStr
        mf.Cells(130, 24).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(130, 24).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(130, 24).Font = ftData

        mf.AddSpanCell(130, 25, 1, 6)
        mf.Cells(130, 25).Value = "3. 51-75%"
        mf.Cells(130, 25).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(130, 25).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(130, 25).Font = ftData

        sStr = "□"
        If Trim(oldlR.CalorieIntakeCode) = "4" Then
            sStr = "▣"
        End If

        mf.AddSpanCell(130, 31, 1, 1)
        mf.Cells(130, 31).Value = sStr
        mf.Cells(130, 31).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(130, 31).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(130, 31).Font = ftData

        mf.AddSpanCell(130, 32, 1, 6)
        mf.Cells(130, 32).Value = "4. 76-100%"
        mf.Cells(130, 32).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(130, 32).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(130, 32).Font = ftData


        mf.AddSpanCell(131, 2, 1, 48)
        mf.Cells(131, 2).Value = "b. 지난 3일 동안에 정맥 또는 경관으로 섭취한 수분량(1일 평균)"
        mf.Cells(131, 2).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(131, 2).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(131, 2).Font = ftData

        sStr = "□"
        ' FluidIntakeCode uses the same trimmed-text match with codes 0 to 5. The extra option puts a
        ' sixth box at column 38.
        If Trim(oldlR.FluidIntakeCode) = "0" Then
            sStr = "▣"
        End If

        mf.AddSpanCell(132, 3, 1, 1)
        mf.Cells(132, 3).Value = sStr
        mf.Cells(132, 3).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(132, 3).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(132, 3).Font = ftData

        ' Label 0 on this row covers only 4 to 8, one column less than on row 130, so column 9 is
        ' empty. The boxes still fall at 10, 17, 24, 31 and 38.
        mf.AddSpanCell(132, 4, 1, 5)
        mf.Cells(132, 4).Value = "0. 없음"
        mf.Cells(132, 4).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(132, 4).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(132, 4).Font = ftData

        sStr = "□"
        If Trim(oldlR.FluidIntakeCode) = "1" Then
            sStr = "▣"
        End If

        mf.AddSpanCell(132, 10, 1, 1)
        mf.Cells(132, 10).Value = sStr
        mf.Cells(132, 10).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(132, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(132, 10).Font = ftData

        mf.AddSpanCell(132, 11, 1, 6)
        mf.Cells(132, 11).Value = "1. 1-500ml"
        mf.Cells(132, 11).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(132, 11).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(132, 11).Font = ftData

        sStr = "□"
        If Trim(oldlR.FluidIntakeCode) = "2" Then
            sStr = "▣"
        End If

        mf.AddSpanCell(132, 17, 1, 1)
        mf.Cells(132, 17).Value = sStr
        mf.Cells(132, 17).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(132, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(132, 17).Font = ftData

        mf.AddSpanCell(132, 18, 1, 6)
        mf.Cells(132, 18).Value = "2. 501-1000ml"
        mf.Cells(132, 18).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(132, 18).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(132, 18).Font = ftData

        sStr = "□"
        If Trim(oldlR.FluidIntakeCode) = "3" Then
            sStr = "▣"
        End If

        mf.AddSpanCell(132, 24, 1, 1)
        mf.Cells(132, 24).Value = sStr
        mf.Cells(132, 24).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(132, 24).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(132, 24).Font = ftData

        mf.AddSpanCell(132, 25, 1, 6)
        mf.Cells(132, 25).Value = "3. 1001-1500ml"
        mf.Cells(132, 25).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(132, 25).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(132, 25).Font = ftData

        sStr = "□"
        If Trim(oldlR.FluidIntakeCode) = "4" Then
            sStr = "▣"
        End If

        mf.AddSpanCell(132, 31, 1, 1)
        mf.Cells(132, 31).Value = sStr
        mf.Cells(132, 31).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(132, 31).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(132, 31).Font = ftData

        mf.AddSpanCell(132, 32, 1, 6)
        mf.Cells(132, 32).Value = "4. 1501-2000ml"
        mf.Cells(132, 32).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(132, 32).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(132, 32).Font = ftData

        sStr = "□"
        If Trim(oldlR.FluidIntakeCode) = "5" Then
            sStr = "▣"
        End If

        ' Box 5 at 38 continues the 7-column step from 31. Its label at 39 to 44 keeps the row
        ' within the 48 columns.
        mf.AddSpanCell(132, 38, 1, 1)
        mf.Cells(132, 38).Value = sStr
        mf.Cells(132, 38).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(132, 38).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(132, 38).Font = ftData

        mf.AddSpanCell(132, 39, 1, 6)
        mf.Cells(132, 39).Value = "5. 2001ml이상"
        mf.Cells(132, 39).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(132, 39).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(132, 39).Font = ftData


        '피부상태
        mf.AddSpanCell(134, 1, 2, 48)
        mf.Cells(134, 1).Value = " I. 피 부 상 태"
        mf.Cells(134, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(134, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(134, 1).Font = New System.Drawing.Font("돋움", 11, FontStyle.Bold)
        Call BorderSet(sprList.ActiveSheet, 134, 1, 135, 48, Nothing, True, True, True, True)

        mf.AddSpanCell(137, 1, 1, 48)
        ' The counts are printed as stored, so a 0 appears only if a 0 was recorded. Nothing here
        ' substitutes 0 for a missing count.
        mf.Cells(137, 1).Value = "1. 피부궤양(욕창 또는 울혈성 궤양 등)수 기재* (없는 경우 '0'으로 기재)"
        mf.Cells(137, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(137, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(137, 1).Font = ftTitle

        mf.AddSpanCell(138, 1, 1, 10)
        ' Grid layout: the label takes columns 1 to 10, followed by four 3-column stage blocks at
        ' 11, 14, 17 and 20. The grid ends at column 22.
        mf.Cells(138, 1).Value = "문 항"
        mf.Cells(138, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(138, 1).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(138, 1).Font = ftData

        ' Each stage header spans 3 columns, starting at 11, 14, 17 and 20. The count cells on
        ' rows 139 and 140 use the same starts and widths, so each count sits under its stage.
        mf.AddSpanCell(138, 11, 1, 3)
        mf.Cells(138, 11).Value = "1단계"
        mf.Cells(138, 11).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(138, 11).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(138, 11).Font = ftData

        mf.AddSpanCell(138, 14, 1, 3)
        mf.Cells(138, 14).Value = "2단계"
        mf.Cells(138, 14).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(138, 14).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(138, 14).Font = ftData

        mf.AddSpanCell(138, 17, 1, 3)
        mf.Cells(138, 17).Value = "3단계"
        mf.Cells(138, 17).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(138, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(138, 17).Font = ftData

        mf.AddSpanCell(138, 20, 1, 3)
        mf.Cells(138, 20).Value = "4단계"
        mf.Cells(138, 20).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(138, 20).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(138, 20).Font = ftData

        mf.AddSpanCell(139, 1, 1, 10)
        ' Row labels in this grid are centred in their 10-column span, whereas the pain grid
        ' left-aligns its item labels.
        mf.Cells(139, 1).Value = " 욕창(압박성 궤양)"
        mf.Cells(139, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(139, 1).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(139, 1).Font = ftData

        mf.AddSpanCell(140, 1, 1, 10)
        mf.Cells(140, 1).Value = " 울혈성 또는 허혈성 궤양등"
        mf.Cells(140, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(140, 1).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(140, 1).Font = ftData

        mf.AddSpanCell(139, 11, 1, 3)
        ' Row 139 takes PressureUlcerCounts(1 to 4) and row 140 takes VascularUlcerCounts(1 to 4), one value per
        ' stage. Both arrays need an element at index 4.
        mf.Cells(139, 11).Value = oldlR.PressureUlcerCounts(1)
        mf.Cells(139, 11).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(139, 11).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(139, 11).Font = ftData

        mf.AddSpanCell(139, 14, 1, 3)
        ' Example: PressureUlcerCounts(1 to 4) = 2, 0, 1, 0 prints 2 under stage 1, 0 under stage
        ' 2, 1 under stage 3 and 0 under stage 4 on row 139. Element 0 is not read.
        mf.Cells(139, 14).Value = oldlR.PressureUlcerCounts(2)
        mf.Cells(139, 14).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(139, 14).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(139, 14).Font = ftData

        mf.AddSpanCell(139, 17, 1, 3)
        mf.Cells(139, 17).Value = oldlR.PressureUlcerCounts(3)
        mf.Cells(139, 17).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(139, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(139, 17).Font = ftData

        mf.AddSpanCell(139, 20, 1, 3)
        mf.Cells(139, 20).Value = oldlR.PressureUlcerCounts(4)
        mf.Cells(139, 20).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(139, 20).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(139, 20).Font = ftData

        mf.AddSpanCell(140, 11, 1, 3)
        ' Row 140 mirrors row 139 column for column but reads VascularUlcerCounts.
        mf.Cells(140, 11).Value = oldlR.VascularUlcerCounts(1)
        mf.Cells(140, 11).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(140, 11).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(140, 11).Font = ftData

        mf.AddSpanCell(140, 14, 1, 3)
        mf.Cells(140, 14).Value = oldlR.VascularUlcerCounts(2)
        mf.Cells(140, 14).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(140, 14).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(140, 14).Font = ftData

        mf.AddSpanCell(140, 17, 1, 3)
        mf.Cells(140, 17).Value = oldlR.VascularUlcerCounts(3)
        mf.Cells(140, 17).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(140, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(140, 17).Font = ftData

        mf.AddSpanCell(140, 20, 1, 3)
        mf.Cells(140, 20).Value = oldlR.VascularUlcerCounts(4)
        mf.Cells(140, 20).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(140, 20).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(140, 20).Font = ftData

        ' The outer box covers rows 138 to 140 and columns 1 to 22.
        Call BorderSet(sprList.ActiveSheet, 138, 1, 140, 22, Nothing, True, True, True, True)
        ' 10, 13, 16 and 19 are the last columns of the label span and the first three stage
        ' blocks. The fourth block, ending at 22, is closed by the outer box.
        Dim iArr2 As Integer() = New Integer() {10, 13, 16, 19}
        Dim k2 As Integer, kCol2 As Integer
        For k2 = 0 To iArr2.Length - 1
            ' kCol2 takes 10, 13, 16 and 19. Each call uses the vertical pattern over rows 138 to
            ' 140, separating the label from stage 1 and each stage from the next.
            kCol2 = iArr2(k2)
            Call BorderSet(sprList.ActiveSheet, 138, kCol2, 140, kCol2, Nothing, False, False, True, False) '세로
        Next
        ' Only rows 138 and 139 get a rule, because the bottom of row 140 is the edge of the box.
        For k2 = 138 To 139
            ' The first pass rules under stage header row 138. The second rules between the two
            ' ulcer rows, 139 and 140.
            Call BorderSet(sprList.ActiveSheet, k2, 1, k2, 22, Nothing, False, False, False, True) '가로
        Next

        '2.
        mf.AddSpanCell(141, 1, 1, 48)
        mf.Cells(141, 1).Value = "2. 새로 발생한 욕창* (압박성 궤양)"
        mf.Cells(141, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(141, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(141, 1).Font = ftTitle

        ' Sub-question a covers 2 to 28 and ends just before box 29, so its answers line up with
        ' the other yes/no rows.
        mf.AddSpanCell(142, 2, 1, 27)
        mf.Cells(142, 2).Value = "a. 이전 평가 이후 새로운 욕창(압박성 궤양)발생 여부"
        mf.Cells(142, 2).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(142, 2).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(142, 2).Font = ftData

        sStr = "□"
        ' A new pressure ulcer comes from NewPressureUlcerCode: 0 is none, 1 is present.
        If oldlR.NewPressureUlcerCode = 0 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(142, 29, 1, 1)
        mf.Cells(142, 29).Value = sStr
        mf.Cells(142, 29).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(142, 29).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(142, 29).Font = ftData

        mf.AddSpanCell(142, 30, 1, 5)
        mf.Cells(142, 30).Value = "0. 없음"
        mf.Cells(142, 30).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(142, 30).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(142, 30).Font = ftData

        sStr = "□"
        ' Only 0 and 1 have boxes here. Any other value leaves both hollow.
        If oldlR.NewPressureUlcerCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(142, 35, 1, 1)
        mf.Cells(142, 35).Value = sStr
        mf.Cells(142, 35).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(142, 35).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(142, 35).Font = ftData

        mf.AddSpanCell(142, 36, 1, 3)
        mf.Cells(142, 36).Value = "1. 있음"
        mf.Cells(142, 36).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(142, 36).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(142, 36).Font = ftData


        ' Sheet row 143 holds label b at 2 to 8, the right-aligned onset label at 9 to 12 and the
        ' date at 13 to 22.
        mf.AddSpanCell(143, 2, 1, 7)
        mf.Cells(143, 2).Value = "b. 발생한 경우 기재"
        mf.Cells(143, 2).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(143, 2).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(143, 2).Font = ftData

        mf.AddSpanCell(143, 9, 1, 4)
        mf.Cells(143, 9).Value = "발생일 :"
        mf.Cells(143, 9).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(143, 9).HorizontalAlignment = CellHorizontalAlignment.Right
        mf.Cells(143, 9).Font = ftData

        mf.AddSpanCell(143, 13, 1, 10)
        ' The onset date in NewPressureUlcerDate uses the same eight-digit pattern as the weighing date. It
        ' is printed whatever NewPressureUlcerCode holds.
        mf.Cells(143, 13).Value = vbFormat(oldlR.NewPressureUlcerDate, "0000년 00월 00일")
        mf.Cells(143, 13).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(143, 13).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(143, 13).Font = ftData

        '3.
        mf.AddSpanCell(144, 1, 1, 28)
        ' The history title covers 1 to 28 and puts its three answers at 29, 35 and 39 on the same
        ' row.
        mf.Cells(144, 1).Value = "3. 지난 1년 사이의 욕창(압박성 궤양) 과거력* (현재의 욕창은 제외)"
        mf.Cells(144, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(144, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(144, 1).Font = ftTitle

        sStr = "□"
        ' Ulcer history comes from PressureUlcerHistoryCode: 0 is none, 1 is present, 2 is cannot tell.
        If oldlR.PressureUlcerHistoryCode = 0 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(144, 29, 1, 1)
        mf.Cells(144, 29).Value = sStr
        mf.Cells(144, 29).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(144, 29).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(144, 29).Font = ftData

        mf.AddSpanCell(144, 30, 1, 5)
        mf.Cells(144, 30).Value = "0. 없음"
        mf.Cells(144, 30).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(144, 30).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(144, 30).Font = ftData

        sStr = "□"
        If oldlR.PressureUlcerHistoryCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(144, 35, 1, 1)
        mf.Cells(144, 35).Value = sStr
        mf.Cells(144, 35).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(144, 35).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(144, 35).Font = ftData

        mf.AddSpanCell(144, 36, 1, 3)
        mf.Cells(144, 36).Value = "1. 있음"
        mf.Cells(144, 36).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(144, 36).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(144, 36).Font = ftData

        sStr = "□"
        ' Example: PressureUlcerHistoryCode = 2 ticks only box 39, next to the cannot-tell label.
        If oldlR.PressureUlcerHistoryCode = 2 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(144, 39, 1, 1)
        mf.Cells(144, 39).Value = sStr
        mf.Cells(144, 39).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(144, 39).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(144, 39).Font = ftData

        mf.AddSpanCell(144, 40, 1, 6)
        mf.Cells(144, 40).Value = "2. 확인불가"
        mf.Cells(144, 40).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(144, 40).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(144, 40).Font = ftData

        '4. 피부문제
        mf.AddSpanCell(145, 1, 1, 48)
        ' The title spans the whole width. Items a to e follow on the two rows below it.
        mf.Cells(145, 1).Value = "4. 피부의 기타 문제* (해당 항목에 모두 체크)"
        mf.Cells(145, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(145, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(145, 1).Font = ftTitle

        sStr = "□"
        ' OtherSkinProblemFlags(1 to 5) drive items a to e, each ticked only when equal to 1. The array
        ' needs an element at index 5.
        If oldlR.OtherSkinProblemFlags(1) = 1 Then
            sStr = "▣"
        End If

        ' Items a and b share sheet row 146, with boxes at 2 and 10. Items c, d and e share row
        ' 147, with boxes at 2, 10 and 18; the last one sits under the opening parenthesis of row
        ' 146.
        mf.AddSpanCell(146, 2, 1, 1)
        mf.Cells(146, 2).Value = sStr
        mf.Cells(146, 2).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(146, 2).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(146, 2).Font = ftData

        mf.AddSpanCell(146, 3, 1, 7)
        mf.Cells(146, 3).Value = "a. 2도 이상의 화상"
        mf.Cells(146, 3).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(146, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(146, 3).Font = ftData

        sStr = "□"
        If oldlR.OtherSkinProblemFlags(2) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(146, 10, 1, 1)
        mf.Cells(146, 10).Value = sStr
        mf.Cells(146, 10).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(146, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(146, 10).Font = ftData

        mf.AddSpanCell(146, 11, 1, 7)
        mf.Cells(146, 11).Value = "b. 개방성 피부병변"
        mf.Cells(146, 11).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(146, 11).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(146, 11).Font = ftData

        mf.AddSpanCell(146, 18, 1, 1)
        ' The parenthesis at 18 and the one at 33 frame the site prompt and the two site boxes at
        ' 25 and 28 that belong to item b.
        mf.Cells(146, 18).Value = "("
        mf.Cells(146, 18).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(146, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(146, 18).Font = ftData

        mf.AddSpanCell(146, 19, 1, 6)
        mf.Cells(146, 19).Value = "☞ 피부병변 부위"
        mf.Cells(146, 19).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(146, 19).HorizontalAlignment = CellHorizontalAlignment.Center
        ' The site prompt uses its own underlined 9-point font instead of ftData.
        mf.Cells(146, 19).Font = New System.Drawing.Font("돋움", 9, FontStyle.Underline)

        sStr = "□"
        ' The open-lesion site boxes come from OpenLesionFootCode (foot) and OpenLesionNonFootCode (other than
        ' foot), each ticked when equal to 1. Both can be ticked together, and they print whether
        ' or not item b is ticked.
        If oldlR.OpenLesionFootCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(146, 25, 1, 1)
        mf.Cells(146, 25).Value = sStr
        mf.Cells(146, 25).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(146, 25).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(146, 25).Font = ftData

        ' Label "1. 발" covers 26 and 27, so the second site box sits at 28.
        mf.AddSpanCell(146, 26, 1, 2)
        mf.Cells(146, 26).Value = "1. 발"
        mf.Cells(146, 26).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(146, 26).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(146, 26).Font = ftData

        sStr = "□"
        If oldlR.OpenLesionNonFootCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(146, 28, 1, 1)
        mf.Cells(146, 28).Value = sStr
        mf.Cells(146, 28).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(146, 28).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(146, 28).Font = ftData

        ' Label "2. 발 이외" covers 29 to 32, which leaves 33 for the closing parenthesis.
        mf.AddSpanCell(146, 29, 1, 4)
        mf.Cells(146, 29).Value = "2. 발 이외"
        mf.Cells(146, 29).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(146, 29).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(146, 29).Font = ftData

        mf.AddSpanCell(146, 33, 1, 1)
        mf.Cells(146, 33).Value = ")"
        mf.Cells(146, 33).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(146, 33).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(146, 33).Font = ftData

        sStr = "□"
        If oldlR.OtherSkinProblemFlags(3) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(147, 2, 1, 1)
        mf.Cells(147, 2).Value = sStr
        mf.Cells(147, 2).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(147, 2).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(147, 2).Font = ftData

        mf.AddSpanCell(147, 3, 1, 7)
        mf.Cells(147, 3).Value = "c. 수술 창상"
        mf.Cells(147, 3).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(147, 3).HorizontalAlignment = CellHorizontalAlignment.Left

        mf.Cells(147, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(147, 3).Font = ftData

        sStr = "□"
        If oldlR.OtherSkinProblemFlags(4) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(147, 10, 1, 1)
        mf.Cells(147, 10).Value = sStr
        mf.Cells(147, 10).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(147, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(147, 10).Font = ftData

        mf.AddSpanCell(147, 11, 1, 7)
        mf.Cells(147, 11).Value = "d. 발의 감염"
        mf.Cells(147, 11).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(147, 11).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(147, 11).Font = ftData

        sStr = "□"
        ' Item e is the fifth flag. As on row 109, setting it does not clear items a to d.
        If oldlR.OtherSkinProblemFlags(5) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(147, 18, 1, 1)
        mf.Cells(147, 18).Value = sStr
        mf.Cells(147, 18).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(147, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(147, 18).Font = ftData

        mf.AddSpanCell(147, 19, 1, 7)
        mf.Cells(147, 19).Value = "e. 해당사항 없음"
        mf.Cells(147, 19).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(147, 19).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(147, 19).Font = ftData


        '5. 피부문제에 대한 처치
        mf.AddSpanCell(148, 1, 1, 48)
        mf.Cells(148, 1).Value = "5. 피부문제에 대한 처치* (해당 항목에 모두 체크)"
        mf.Cells(148, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(148, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(148, 1).Font = ftTitle

        sStr = "□"
        ' SkinTreatmentFlags(1 to 7) drive items a to g. The array needs an element at index 7.
        If oldlR.SkinTreatmentFlags(1) = 1 Then
            sStr = "▣"
        End If

        ' Items a, b and c share sheet row 149, with boxes at 2, 18 and 26. Items d and e take
        ' rows 150 and 151 with their site boxes. Items f and g share row 152, with boxes at 2 and
        ' 10.
        mf.AddSpanCell(149, 2, 1, 1)
        mf.Cells(149, 2).Value = sStr
        mf.Cells(149, 2).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(149, 2).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(149, 2).Font = ftData

        ' Label a covers 3 to 17, 15 columns wide, so box b falls at 18.
        mf.AddSpanCell(149, 3, 1, 15)
        mf.Cells(149, 3).Value = "a. 압력을 줄여주는 도구 사용"
        mf.Cells(149, 3).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(149, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(149, 3).Font = ftData

        sStr = "□"
        If oldlR.SkinTreatmentFlags(2) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(149, 18, 1, 1)
        mf.Cells(149, 18).Value = sStr
        mf.Cells(149, 18).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(149, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(149, 18).Font = ftData

        ' Label b covers 19 to 25, so box c falls at 26.
        mf.AddSpanCell(149, 19, 1, 7)
        mf.Cells(149, 19).Value = "b. 체위변경"
        mf.Cells(149, 19).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(149, 19).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(149, 19).Font = ftData

        sStr = "□"
        If oldlR.SkinTreatmentFlags(3) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(149, 26, 1, 1)
        mf.Cells(149, 26).Value = sStr
        mf.Cells(149, 26).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(149, 26).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(149, 26).Font = ftData

        ' Label c covers 27 to 48 and runs to the last grid column.
        mf.AddSpanCell(149, 27, 1, 22)
        mf.Cells(149, 27).Value = "c. 피부문제를 해결하기 위한 영양이나 수분 공급"
        mf.Cells(149, 27).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(149, 27).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(149, 27).Font = ftData

        sStr = "□"
        If oldlR.SkinTreatmentFlags(4) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(150, 2, 1, 1)
        mf.Cells(150, 2).Value = sStr
        mf.Cells(150, 2).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(150, 2).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(150, 2).Font = ftData

        ' Label d covers 3 to 17. That places its parenthesis at 18 and its site boxes at 25 and
        ' 28, the same columns as the site boxes of row 146.
        mf.AddSpanCell(150, 3, 1, 15)
        mf.Cells(150, 3).Value = "d. 피부궤양(욕창 및 울혈성궤양 등) 드레싱"
        mf.Cells(150, 3).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(150, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(150, 3).Font = ftData

        mf.AddSpanCell(150, 18, 1, 1)
        mf.Cells(150, 18).Value = "("
        mf.Cells(150, 18).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(150, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(150, 18).Font = ftData

        mf.AddSpanCell(150, 19, 1, 6)
        mf.Cells(150, 19).Value = "☞ 드레싱 부위"
        mf.Cells(150, 19).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(150, 19).HorizontalAlignment = CellHorizontalAlignment.Center
        ' A new underlined Font is built for each site prompt, as on row 146.
        mf.Cells(150, 19).Font = New System.Drawing.Font("돋움", 9, FontStyle.Underline)

        sStr = "□"
        ' The dressing sites for item d come from UlcerDressingFootCode (foot) and UlcerDressingNonFootCode (other
        ' than foot), each ticked on 1 and independent of SkinTreatmentFlags(4).
        If oldlR.UlcerDressingFootCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(150, 25, 1, 1)
        mf.Cells(150, 25).Value = sStr
        mf.Cells(150, 25).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(150, 25).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(150, 25).Font = ftData

        mf.AddSpanCell(150, 26, 1, 2)
        mf.Cells(150, 26).Value = "1. 발"
        mf.Cells(150, 26).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(150, 26).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(150, 26).Font = ftData

        sStr = "□"
        ' Example: UlcerDressingFootCode = 1 and UlcerDressingNonFootCode = 1 tick both boxes at
        ' 25 and 28, even when SkinTreatmentFlags(4) is 0.
        If oldlR.UlcerDressingNonFootCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(150, 28, 1, 1)
        mf.Cells(150, 28).Value = sStr
        mf.Cells(150, 28).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(150, 28).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(150, 28).Font = ftData

        mf.AddSpanCell(150, 29, 1, 4)
        mf.Cells(150, 29).Value = "2. 발 이외"
        mf.Cells(150, 29).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(150, 29).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(150, 29).Font = ftData

        mf.AddSpanCell(150, 33, 1, 1)
        mf.Cells(150, 33).Value = ")"
        mf.Cells(150, 33).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(150, 33).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(150, 33).Font = ftData

        sStr = "□"
        ' Item e on row 151 reuses the columns of row 150. The box is at 2, the label at 3 to 17
        ' and the parenthesis at 18. The prompt takes 19 to 24, the site boxes are at 25 and 28,
        ' and the closing parenthesis is at 33.
        If oldlR.SkinTreatmentFlags(5) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(151, 2, 1, 1)
        mf.Cells(151, 2).Value = sStr
        mf.Cells(151, 2).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(151, 2).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(151, 2).Font = ftData

        mf.AddSpanCell(151, 3, 1, 15)
        mf.Cells(151, 3).Value = "e. 피부궤양(욕창 및 울혈성궤양 등) 이외의 드레싱"
        mf.Cells(151, 3).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(151, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(151, 3).Font = ftData

        mf.AddSpanCell(151, 18, 1, 1)
        mf.Cells(151, 18).Value = "("
        mf.Cells(151, 18).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(151, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(151, 18).Font = ftData

        mf.AddSpanCell(151, 19, 1, 6)
        mf.Cells(151, 19).Value = "☞ 드레싱 부위"
        mf.Cells(151, 19).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(151, 19).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(151, 19).Font = New System.Drawing.Font("돋움", 9, FontStyle.Underline)

        sStr = "□"
        ' The dressing sites for item e come from OtherDressingFootCode and OtherDressingNonFootCode, with the same
        ' rule as the sites for item d.
        If oldlR.OtherDressingFootCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(151, 25, 1, 1)
        mf.Cells(151, 25).Value = sStr
        mf.Cells(151, 25).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(151, 25).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(151, 25).Font = ftData

        mf.AddSpanCell(151, 26, 1, 2)
        mf.Cells(151, 26).Value = "1. 발"
        mf.Cells(151, 26).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(151, 26).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(151, 26).Font = ftData

        sStr = "□"
        If oldlR.OtherDressingNonFootCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(151, 28, 1, 1)
        mf.Cells(151, 28).Value = sStr
        mf.Cells(151, 28).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(151, 28).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(151, 28).Font = ftData

        mf.AddSpanCell(151, 29, 1, 4)
        mf.Cells(151, 29).Value = "2. 발 이외"
        mf.Cells(151, 29).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(151, 29).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(151, 29).Font = ftData

        mf.AddSpanCell(151, 33, 1, 1)
        mf.Cells(151, 33).Value = ")"
        mf.Cells(151, 33).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(151, 33).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(151, 33).Font = ftData

        sStr = "□"
        ' Items f and g share row 152. Label f covers 3 to 9, so box g falls at 10.
        If oldlR.SkinTreatmentFlags(6) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(152, 2, 1, 1)
        mf.Cells(152, 2).Value = sStr
        mf.Cells(152, 2).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(152, 2).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(152, 2).Font = ftData

        mf.AddSpanCell(152, 3, 1, 7)
        mf.Cells(152, 3).Value = "f. 수술창상 치료"
        mf.Cells(152, 3).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(152, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(152, 3).Font = ftData

        sStr = "□"
        ' Item g is flag 7. Like the other none-of-the-above boxes, it does not clear items a to
        ' f.
        If oldlR.SkinTreatmentFlags(7) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(152, 10, 1, 1)
        mf.Cells(152, 10).Value = sStr
        mf.Cells(152, 10).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(152, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(152, 10).Font = ftData

        mf.AddSpanCell(152, 11, 1, 7)
        mf.Cells(152, 11).Value = "g. 해당사항 없음"
        mf.Cells(152, 11).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(152, 11).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(152, 11).Font = ftData

        '투약
        mf.AddSpanCell(154, 1, 2, 48)
        ' Header J occupies rows 154 and 155. Row 156 is left empty before question 1 at row 157.
        mf.Cells(154, 1).Value = " J. 투 약"
        mf.Cells(154, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(154, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(154, 1).Font = New System.Drawing.Font("돋움", 11, FontStyle.Bold)
        Call BorderSet(sprList.ActiveSheet, 154, 1, 155, 48, Nothing, True, True, True, True)

        mf.AddSpanCell(157, 1, 1, 9)
        ' The title covers 1 to 9, so the first box sits at 10. This row does not use the 29, 35
        ' and 39 answer columns.
        mf.Cells(157, 1).Value = "1. 주사제 투여 횟수*"
        mf.Cells(157, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(157, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(157, 1).Font = ftTitle

        sStr = "□"
        ' The injection count comes from InjectionFrequencyCode: 0 is none, 1 is some days (1 to 6), 2
        ' is every day (7). Any other value ticks nothing.
        If oldlR.InjectionFrequencyCode = 0 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(157, 10, 1, 1)
        mf.Cells(157, 10).Value = sStr
        mf.Cells(157, 10).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(157, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(157, 10).Font = ftData

        ' Label 0 covers 11 to 17, which places box 1 at 18. Label 1 covers 19 to 30, which places
        ' box 2 at 31. Label 2 covers 32 to 43.
        mf.AddSpanCell(157, 11, 1, 7)
        mf.Cells(157, 11).Value = "0. 투여되지 않음"
        mf.Cells(157, 11).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(157, 11).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(157, 11).Font = ftData

        sStr = "□"
        If oldlR.InjectionFrequencyCode = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(157, 18, 1, 1)
        mf.Cells(157, 18).Value = sStr
        mf.Cells(157, 18).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(157, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(157, 18).Font = ftData

        mf.AddSpanCell(157, 19, 1, 12)
        mf.Cells(157, 19).Value = "1. 투여되었으나 매일은 아님(1-6일)"
        mf.Cells(157, 19).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(157, 19).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(157, 19).Font = ftData

        sStr = "□"
        ' Example: InjectionFrequencyCode = 2 ticks only box 31. A 3 leaves all three boxes
        ' hollow.
        If oldlR.InjectionFrequencyCode = 2 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(157, 31, 1, 1)
        mf.Cells(157, 31).Value = sStr
        mf.Cells(157, 31).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(157, 31).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(157, 31).Font = ftData

        mf.AddSpanCell(157, 32, 1, 12)
        mf.Cells(157, 32).Value = "2. 매일 투여됨(7일)"
        mf.Cells(157, 32).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(157, 32).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(157, 32).Font = ftData

        '특수처치 및 전문재활치료
        mf.AddSpanCell(159, 1, 2, 48)
        ' Header K occupies rows 159 and 160. Row 161 is left empty before question 1 at row 162.
        mf.Cells(159, 1).Value = " K. 특수 처치 및 전문재활 치료"
        mf.Cells(159, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(159, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(159, 1).Font = New System.Drawing.Font("돋움", 11, FontStyle.Bold)
        Call BorderSet(sprList.ActiveSheet, 159, 1, 160, 48, Nothing, True, True, True, True)

        '1. 특수처치
        mf.AddSpanCell(162, 1, 1, 48)
        mf.Cells(162, 1).Value = "1. 특수 처치* (해당 항목에 모두 체크)"
        mf.Cells(162, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(162, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(162, 1).Font = ftTitle

        sStr = "□"
        ' SpecialTreatmentFlags(1 to 12) drive items a to l, five per row with boxes at columns 2, 12, 20,
        ' 28 and 36. The array needs an element at index 12.
        If oldlR.SpecialTreatmentFlags(1) = 1 Then
            sStr = "▣"
        End If

        ' On sheet rows 163 and 164 the first label is 9 columns wide (3 to 11) and the others are
        ' 7 wide. The boxes therefore fall at 2, 12, 20, 28 and 36, and the last label ends at 43.
        mf.AddSpanCell(163, 2, 1, 1)
        mf.Cells(163, 2).Value = sStr
        mf.Cells(163, 2).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(163, 2).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(163, 2).Font = ftData

        mf.AddSpanCell(163, 3, 1, 9)
        mf.Cells(163, 3).Value = "a. 정맥주사에 의한 투약"
        mf.Cells(163, 3).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(163, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(163, 3).Font = ftData

        sStr = "□"
        ' Flag n lands on row 163 + (n - 1) \ 5, in box position (n - 1) Mod 5 counted from zero.
        ' Example: flag 8 gives row 164 and position 2, which is column 20, item h.
        If oldlR.SpecialTreatmentFlags(2) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(163, 12, 1, 1)
        mf.Cells(163, 12).Value = sStr
        mf.Cells(163, 12).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(163, 12).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(163, 12).Font = ftData

        mf.AddSpanCell(163, 13, 1, 7)
        mf.Cells(163, 13).Value = "b. 배뇨관련 루 관리"
        mf.Cells(163, 13).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(163, 13).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(163, 13).Font = ftData

        sStr = "□"
        If oldlR.SpecialTreatmentFlags(3) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(163, 20, 1, 1)
        mf.Cells(163, 20).Value = sStr
        mf.Cells(163, 20).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(163, 20).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(163, 20).Font = ftData

        mf.AddSpanCell(163, 21, 1, 7)
        mf.Cells(163, 21).Value = "c. 배변관련 루 관리"
        mf.Cells(163, 21).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(163, 21).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(163, 21).Font = ftData

        sStr = "□"
        If oldlR.SpecialTreatmentFlags(4) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(163, 28, 1, 1)
        mf.Cells(163, 28).Value = sStr
        mf.Cells(163, 28).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(163, 28).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(163, 28).Font = ftData

        mf.AddSpanCell(163, 29, 1, 7)
        mf.Cells(163, 29).Value = "d. 영양관련 루 관리"
        mf.Cells(163, 29).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(163, 29).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(163, 29).Font = ftData

        sStr = "□"
        If oldlR.SpecialTreatmentFlags(5) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(163, 36, 1, 1)
        mf.Cells(163, 36).Value = sStr
        mf.Cells(163, 36).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(163, 36).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(163, 36).Font = ftData

        mf.AddSpanCell(163, 37, 1, 7)
        mf.Cells(163, 37).Value = "e. 산소요법"
        mf.Cells(163, 37).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(163, 37).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(163, 37).Font = ftData


        sStr = "□"
        If oldlR.SpecialTreatmentFlags(6) = 1 Then
            sStr = "▣"
        End If

        ' Row 164 holds items f to j and matches row 163 column for column.
        mf.AddSpanCell(164, 2, 1, 1)
        mf.Cells(164, 2).Value = sStr
        mf.Cells(164, 2).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(164, 2).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(164, 2).Font = ftData

        mf.AddSpanCell(164, 3, 1, 9)
        mf.Cells(164, 3).Value = "f. 네블라이저 요법"
        mf.Cells(164, 3).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(164, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(164, 3).Font = ftData

        sStr = "□"
        If oldlR.SpecialTreatmentFlags(7) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(164, 12, 1, 1)
        mf.Cells(164, 12).Value = sStr
        mf.Cells(164, 12).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(164, 12).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(164, 12).Font = ftData


        mf.AddSpanCell(164, 13, 1, 7)
        mf.Cells(164, 13).Value = "g. 흡인"
        mf.Cells(164, 13).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(164, 13).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(164, 13).Font = ftData

        sStr = "□"
        If oldlR.SpecialTreatmentFlags(8) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(164, 20, 1, 1)
        mf.Cells(164, 20).Value = sStr
        mf.Cells(164, 20).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(164, 20).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(164, 20).Font = ftData

        mf.AddSpanCell(164, 21, 1, 7)
        mf.Cells(164, 21).Value = "h. 기관절재관 관리"
        mf.Cells(164, 21).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(164, 21).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(164, 21).Font = ftData

        sStr = "□"
        If oldlR.SpecialTreatmentFlags(9) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(164, 28, 1, 1)
        mf.Cells(164, 28).Value = sStr
        mf.Cells(164, 28).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(164, 28).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(164, 28).Font = ftData

        mf.AddSpanCell(164, 29, 1, 7)
        mf.Cells(164, 29).Value = "i. 수혈"
        mf.Cells(164, 29).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(164, 29).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(164, 29).Font = ftData

        sStr = "□"
        If oldlR.SpecialTreatmentFlags(10) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(164, 36, 1, 1)
        mf.Cells(164, 36).Value = sStr
        mf.Cells(164, 36).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(164, 36).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(164, 36).Font = ftData

        mf.AddSpanCell(164, 37, 1, 7)
        mf.Cells(164, 37).Value = "j. 인공호흡기"
        mf.Cells(164, 37).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(164, 37).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(164, 37).Font = ftData

        sStr = "□"
        If oldlR.SpecialTreatmentFlags(11) = 1 Then
            sStr = "▣"
        End If

        ' Row 165 holds only items k and l, in the first two box positions at columns 2 and 12.
        mf.AddSpanCell(165, 2, 1, 1)
        mf.Cells(165, 2).Value = sStr
        mf.Cells(165, 2).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(165, 2).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(165, 2).Font = ftData

        mf.AddSpanCell(165, 3, 1, 9)
        mf.Cells(165, 3).Value = "k. 중심정맥영양"
        mf.Cells(165, 3).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(165, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(165, 3).Font = ftData


        sStr = "□"
        If oldlR.SpecialTreatmentFlags(12) = 1 Then
            sStr = "▣"
        End If

        mf.AddSpanCell(165, 12, 1, 1)
        mf.Cells(165, 12).Value = sStr
        mf.Cells(165, 12).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(165, 12).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(165, 12).Font = ftData


        mf.AddSpanCell(165, 13, 1, 7)
        ' "None of the above" is SpecialTreatmentFlags(12), an independent flag. It does not clear items a
        ' to k.
        mf.Cells(165, 13).Value = "l. 해당사항 없음"
        mf.Cells(165, 13).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(165, 13).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(165, 13).Font = ftData

        '2.전문재활 치료
        mf.AddSpanCell(166, 1, 1, 27)
        ' The title covers 1 to 27 and column 28 stays empty. The count takes 29 and 30, and its
        ' unit label takes 31 and 32.
        mf.Cells(166, 1).Value = "2. 지난 7일간 전문재활치료를 실시한 날 수 (실시한 날이 없는 경우 '0'을 기재)"
        mf.Cells(166, 1).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(166, 1).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(166, 1).Font = ftTitle

        mf.AddSpanCell(166, 29, 1, 2)
        ' RehabTherapyDays is printed as stored, as the number of days. Nothing here checks that it
        ' falls between 0 and 7.
        mf.Cells(166, 29).Value = oldlR.RehabTherapyDays
        mf.Cells(166, 29).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(166, 29).HorizontalAlignment = CellHorizontalAlignment.Center
        mf.Cells(166, 29).Font = ftData

        mf.AddSpanCell(166, 31, 1, 2)
        ' The unit is fixed text placed next to the count.
        mf.Cells(166, 31).Value = "일"
        mf.Cells(166, 31).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(166, 31).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(166, 31).Font = ftData

        ' Row 167 is left unwritten, and row 168 is used only by the signature image when one
        ' exists. The label covers 30 to 34 and is right-aligned against the name span at 35.
        mf.AddSpanCell(169, 30, 1, 5)
        mf.Cells(169, 30).Value = "작성 간호사 : "
        mf.Cells(169, 30).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(169, 30).HorizontalAlignment = CellHorizontalAlignment.Right
        mf.Cells(169, 30).Font = ftTitle

        mf.AddSpanCell(169, 35, 1, 5)
        ' The name spans columns 35 to 39, directly left of the signature span that starts at
        ' column 40.
        mf.Cells(169, 35).Value = oldlR.Tester
        mf.Cells(169, 35).VerticalAlignment = CellVerticalAlignment.Center
        mf.Cells(169, 35).HorizontalAlignment = CellHorizontalAlignment.Left
        mf.Cells(169, 35).Font = ftData

        ' With Stretch, the image is scaled to fill the whole 2-row by 3-column span. A signature
        ' of a different shape is distorted rather than letterboxed.
        Dim imgCtlIns As New ImageCellType
        imgCtlIns.Style = RenderStyle.Stretch

        ' The image is set only when a signature is present. Otherwise rows 168 and 169 at column
        ' 40 keep their existing cell type and value, and only the typed name prints.
        If oldlR.img_inSign IsNot Nothing Then
            ' The signature span starts one row above the name row so that it can be taller than a
            ' single row.
            mf.AddSpanCell(168, 40, 2, 3)
            ' The image type goes on the top-left cell of the span covering rows 168 and 169 and
            ' columns 40 to 42, so the picture is drawn across the merged area.
            mf.Cells(168, 40).CellType = imgCtlIns
            ' img_inSign is handed to the cell as its value with no conversion here. The image
            ' cell type is what renders it.
            mf.Cells(168, 40).Value = oldlR.img_inSign
        End If

        ' This clears only the local reference. The sheet stays owned by sprList.
        mf = Nothing

    End Sub

End Class
End Namespace
