' Builds a printable one-page pneumonia checklist on the form's sprList spreadsheet from one
' emrPneListRecord and the form's AdmissionRecord. The single routine first prepares the active
' sheet for printing. It then writes a header line of chart, room and date fields, a large title,
' and the patient name and diagnosis date. Below those come the printed diagnosis criteria, six
' yes/no items and an evaluator row with a signature image, and a border is drawn last. Data flows
' one way, from the record into cell values, and nothing is read back from the sheet. Every entry
' is placed by fixed row and column indexes, so the items share a column grid that any edit must
' keep aligned.
Option Strict Off
Option Explicit On

Imports FarPoint.Win.Spread
Imports FarPoint.Win
Imports cspModComSpread

Namespace dalnoRen
Partial Public Class FrmLtcDrgPrint
    Inherits System.Windows.Forms.Form

#Region "  PneList"

    ''' <summary>
    ''' Fills the sheet from fixed coordinates. AddSpanCell takes row, column, row count and column
    ''' count, so most entries here occupy two rows. The sheet is not cleared first, so values
    ''' already in cells this routine never touches stay on the page. The routine only fills cells
    ''' and prints nothing itself.
    ''' </summary>
    Private Sub pneListFormDisplay(ByVal openR As modLtcDRG.emrPneListRecord)
        ' Two fonts are shared by many cells: the bold one for captions and the criteria
        ' sentences, the plain one for values and checklist lines. Only the title gets its own
        ' 24-point bold font.
        Dim wfont As System.Drawing.Font = New System.Drawing.Font("돋움", 13, System.Drawing.FontStyle.Bold)
        Dim wfont1 As System.Drawing.Font = New System.Drawing.Font("돋움", 13)

        '인쇄영역을 설정한다.
        With sprList.ActiveSheet
            ' Rows are zero-based, so 70 rows give indexes 0 to 69, and row 69 is the highest
            ' index written below. Grid lines are removed so that only the text and the explicit
            ' border print.
            .RowCount = 70
            .HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
            .VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)

            '마진을 정의한다
            .PrintInfo.Margin.Left = 0
            .PrintInfo.Margin.Right = 0
            .PrintInfo.Margin.Top = 0
            .PrintInfo.Margin.Bottom = 0

            '용지 방향
            .PrintInfo.Orientation = FarPoint.Win.Spread.PrintOrientation.Portrait

            '마지막 행
            .Cells(69, 49).Value = " "

            ' Chart, room and admission date come from AdmissionRecord, not from openR, so the
            ' header shows whatever admission that record currently holds. Only the suffix after
            ' the dash and the start date come from openR. Labels and values alternate along row 1
            ' at columns 2, 8, 11, 17, 20, 26 and 29.
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 1, 2, 1, 5, AdmissionRecord.Chart & "-" & openR.Yuhyung, Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Left, CellVerticalAlignment.Center)
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 1, 8, 1, 3, "병실 :", Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Center, CellVerticalAlignment.Center)
            ' bsCode goes through vbFormat with a hyphenated mask, and the two header dates below
            ' use a dashed year-month-day mask in the same way.
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 1, 11, 1, 5, vbFormat(AdmissionRecord.bsCode, "000-0000-00"), Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Left, CellVerticalAlignment.Center)

            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 1, 17, 1, 3, "입원일 :", Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Center, CellVerticalAlignment.Center)
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 1, 20, 1, 5, vbFormat(AdmissionRecord.Ibymd, "0000-00-00"), Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Left, CellVerticalAlignment.Center)
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 1, 26, 1, 3, "시작일 :", Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Center, CellVerticalAlignment.Center)
            Call modComSpread.AddSpanSet(sprList.ActiveSheet, 1, 29, 1, 5, vbFormat(openR.Startymd, "0000-00-00"), Nothing, FarPoint.Win.Spread.CellHorizontalAlignment.Left, CellVerticalAlignment.Center)

            ' The title span covers rows 7 to 9 and columns 4 to 43. Rows 7, 8 and 9 are each set
            ' to height 30 below, which gives a band 90 units tall for the 24-point text.
            Call .AddSpanCell(7, 4, 3, 40)
            .Cells(7, 4).Value = "폐렴 환자에 대한 점검표"
            .Cells(7, 4).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(7, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(7, 4).Font = New System.Drawing.Font("돋움", 24, System.Drawing.FontStyle.Bold)

            .Rows(7).Height = 30
            .Rows(8).Height = 30
            .Rows(9).Height = 30


            ' The patient name and the diagnosis date sit on the right half of the page. A
            ' right-aligned bold caption spanning columns 31 to 35 meets a left-aligned value
            ' spanning 36 to 45, so each pair reads as one line.
            Call .AddSpanCell(14, 31, 2, 5)
            .Cells(14, 31).Value = "환자명 :"
            .Cells(14, 31).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 31).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(14, 31).Font = wfont
            Call .AddSpanCell(14, 36, 2, 10)
            ' Trim removes any padding stored with the name before it is shown.
            .Cells(14, 36).Value = Trim(openR.Suname)
            .Cells(14, 36).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(14, 36).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(14, 36).Font = wfont1

            Call .AddSpanCell(16, 31, 2, 5)
            .Cells(16, 31).Value = "진단일 :"
            .Cells(16, 31).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(16, 31).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(16, 31).Font = wfont
            Call .AddSpanCell(16, 36, 2, 10)
            ' The diagnosis date uses the year/month/day mask with Korean unit words, unlike the
            ' dashed dates in the header.
            .Cells(16, 36).Value = vbFormat(openR.Ymd, "0000년 00월 00일")
            .Cells(16, 36).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(16, 36).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(16, 36).Font = wfont1


            ' The criteria sentence is split over two spans at rows 23 and 25, and the leading
            ' spaces act as a paragraph indent. The rule it states (item 1 plus at least two of
            ' items 2 to 6) is only printed. Nothing in this routine counts the Q values or checks
            ' whether the rule is met.
            Call .AddSpanCell(23, 5, 2, 38)
            .Cells(23, 5).Value = "          '폐렴'으로 청구할 수 있는 폐렴의 진단기준은 다음 1의 소견이 있으면서"
            .Cells(23, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(23, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(23, 5).Font = wfont

            Call .AddSpanCell(25, 5, 2, 38)
            .Cells(25, 5).Value = "          2~6의 항목중에서 2가지 이상이 있는 경우로 한다."
            .Cells(25, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Cells(25, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(25, 5).Font = wfont



            ' This heading spans the same columns 4 to 43 as the title, so both are centred on the
            ' same axis.
            Call .AddSpanCell(30, 4, 2, 40)
            .Cells(30, 4).Value = "- 다 음 -"
            .Cells(30, 4).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(30, 4).HorizontalAlignment = CellHorizontalAlignment.Center
            .Cells(30, 4).Font = wfont


            ' Each checklist item follows one grid. Question text runs from column 5 up to column
            ' 35 or 36. The '유' label is right-aligned in 37 and 38 with its box in 39, and the
            ' '무' label sits in 40 and 41 with its box in 42. Items 1 and 4 need a second text
            ' line two rows down, so the items start at rows 35, 40, 44, 48, 53 and 57 instead of
            ' at even steps.
            Call .AddSpanCell(35, 5, 2, 32)
            .Cells(35, 5).Value = "1. 흉부방사선상 신규 또는 진행성 폐침윤(new or profressive infiltration)"
            .Cells(35, 5).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(35, 5).HorizontalAlignment = CellHorizontalAlignment.Left
            .Cells(35, 5).Font = wfont1

            Call .AddSpanCell(37, 5, 2, 31)
            .Cells(37, 5).Value = "    등의 소견 :"
            .Cells(37, 5).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(37, 5).HorizontalAlignment = CellHorizontalAlignment.Left
            .Cells(37, 5).Font = wfont1

            ' Both labels are right-aligned so that each sits against the box column that follows
            ' it.
            Call .AddSpanCell(35, 37, 2, 2)
            .Cells(35, 37).Value = "유"
            .Cells(35, 37).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(35, 37).HorizontalAlignment = CellHorizontalAlignment.Right
            .Cells(35, 37).Font = wfont1

            Call .AddSpanCell(35, 40, 2, 2)
            .Cells(35, 40).Value = "무"
            .Cells(35, 40).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(35, 40).HorizontalAlignment = CellHorizontalAlignment.Right
            .Cells(35, 40).Font = wfont1

            ' Only a value of exactly 1 fills the '유' box. Any other value, including 0 or an
            ' unset field, fills the '무' box, so exactly one box per item is filled. Example: Q1 =
            ' 1 puts ▣ at (35,39) and □ at (35,42), while Q1 = 2 gives the reverse.
            If openR.Q1 = 1 Then
                Call .AddSpanCell(35, 39, 2, 1)
                .Cells(35, 39).Value = "▣" : .Cells(35, 39).VerticalAlignment = CellVerticalAlignment.Center : .Cells(35, 39).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(35, 39).Font = wfont1
                Call .AddSpanCell(35, 42, 2, 1)
                .Cells(35, 42).Value = "□" : .Cells(35, 42).VerticalAlignment = CellVerticalAlignment.Center : .Cells(35, 42).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(35, 42).Font = wfont1
            Else
                Call .AddSpanCell(35, 39, 2, 1)
                .Cells(35, 39).Value = "□" : .Cells(35, 39).VerticalAlignment = CellVerticalAlignment.Center : .Cells(35, 39).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(35, 39).Font = wfont1
                Call .AddSpanCell(35, 42, 2, 1)
                .Cells(35, 42).Value = "▣" : .Cells(35, 42).VerticalAlignment = CellVerticalAlignment.Center : .Cells(35, 42).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(35, 42).Font = wfont1
            End If

            Call .AddSpanCell(40, 5, 2, 31)
            .Cells(40, 5).Value = "2. 체온 > 38℃(다른 원인에 의한것이 아닌) :"
            .Cells(40, 5).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(40, 5).HorizontalAlignment = CellHorizontalAlignment.Left
            .Cells(40, 5).Font = wfont1

            Call .AddSpanCell(40, 37, 2, 2)
            .Cells(40, 37).Value = "유"
            .Cells(40, 37).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(40, 37).HorizontalAlignment = CellHorizontalAlignment.Right
            .Cells(40, 37).Font = wfont1


            Call .AddSpanCell(40, 40, 2, 2)
            .Cells(40, 40).Value = "무"
            .Cells(40, 40).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(40, 40).HorizontalAlignment = CellHorizontalAlignment.Right
            .Cells(40, 40).Font = wfont1

            ' Q2 follows the same exactly-1 rule at row 40, with boxes in columns 39 and 42.
            If openR.Q2 = 1 Then
                Call .AddSpanCell(40, 39, 2, 1)
                .Cells(40, 39).Value = "▣" : .Cells(40, 39).VerticalAlignment = CellVerticalAlignment.Center : .Cells(40, 39).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(40, 39).Font = wfont1
                Call .AddSpanCell(40, 42, 2, 1)
                .Cells(40, 42).Value = "□" : .Cells(40, 42).VerticalAlignment = CellVerticalAlignment.Center : .Cells(40, 42).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(40, 42).Font = wfont1
            Else
                Call .AddSpanCell(40, 39, 2, 1)
                .Cells(40, 39).Value = "□" : .Cells(40, 39).VerticalAlignment = CellVerticalAlignment.Center : .Cells(40, 39).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(40, 39).Font = wfont1
                Call .AddSpanCell(40, 42, 2, 1)
                .Cells(40, 42).Value = "▣" : .Cells(40, 42).VerticalAlignment = CellVerticalAlignment.Center : .Cells(40, 42).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(40, 42).Font = wfont1
            End If


            Call .AddSpanCell(44, 5, 2, 31)
            .Cells(44, 5).Value = "3. 백혈구수 > 12,000/㎣ 또는 < 4,000/㎣ :"
            .Cells(44, 5).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(44, 5).HorizontalAlignment = CellHorizontalAlignment.Left
            .Cells(44, 5).Font = wfont1

            Call .AddSpanCell(44, 37, 2, 2)
            .Cells(44, 37).Value = "유"
            .Cells(44, 37).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(44, 37).HorizontalAlignment = CellHorizontalAlignment.Right
            .Cells(44, 37).Font = wfont1


            Call .AddSpanCell(44, 40, 2, 2)
            .Cells(44, 40).Value = "무"
            .Cells(44, 40).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(44, 40).HorizontalAlignment = CellHorizontalAlignment.Right
            .Cells(44, 40).Font = wfont1

            ' Q3 follows the same rule at row 44.
            If openR.Q3 = 1 Then
                Call .AddSpanCell(44, 39, 2, 1)
                .Cells(44, 39).Value = "▣" : .Cells(44, 39).VerticalAlignment = CellVerticalAlignment.Center : .Cells(44, 39).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(44, 39).Font = wfont1
                Call .AddSpanCell(44, 42, 2, 1)
                .Cells(44, 42).Value = "□" : .Cells(44, 42).VerticalAlignment = CellVerticalAlignment.Center : .Cells(44, 42).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(44, 42).Font = wfont1
            Else
                Call .AddSpanCell(44, 39, 2, 1)
                .Cells(44, 39).Value = "□" : .Cells(44, 39).VerticalAlignment = CellVerticalAlignment.Center : .Cells(44, 39).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(44, 39).Font = wfont1
                Call .AddSpanCell(44, 42, 2, 1)
                .Cells(44, 42).Value = "▣" : .Cells(44, 42).VerticalAlignment = CellVerticalAlignment.Center : .Cells(44, 42).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(44, 42).Font = wfont1
            End If

            ' Item 4's text is wrapped by hand onto row 50. Both spans are 31 columns wide, so the
            ' second line lines up under the first.
            Call .AddSpanCell(48, 5, 2, 31)
            .Cells(48, 5).Value = "4. 새로 발생한 화농성 객담 또는 객담양상의 변화,또는 새로 발생하거나"
            .Cells(48, 5).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(48, 5).HorizontalAlignment = CellHorizontalAlignment.Left
            .Cells(48, 5).Font = wfont1

            Call .AddSpanCell(50, 5, 2, 31)
            .Cells(50, 5).Value = "    악화된 기침 :"
            .Cells(50, 5).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(50, 5).HorizontalAlignment = CellHorizontalAlignment.Left
            .Cells(50, 5).Font = wfont1

            Call .AddSpanCell(48, 37, 2, 2)
            .Cells(48, 37).Value = "유"
            .Cells(48, 37).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(48, 37).HorizontalAlignment = CellHorizontalAlignment.Right
            .Cells(48, 37).Font = wfont1


            Call .AddSpanCell(48, 40, 2, 2)
            .Cells(48, 40).Value = "무"
            .Cells(48, 40).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(48, 40).HorizontalAlignment = CellHorizontalAlignment.Right
            .Cells(48, 40).Font = wfont1

            ' Q4's boxes are placed on the first of its two text lines, row 48, like item 1's on
            ' row 35.
            If openR.Q4 = 1 Then
                Call .AddSpanCell(48, 39, 2, 1)
                .Cells(48, 39).Value = "▣" : .Cells(48, 39).VerticalAlignment = CellVerticalAlignment.Center : .Cells(48, 39).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(48, 39).Font = wfont1
                Call .AddSpanCell(48, 42, 2, 1)
                .Cells(48, 42).Value = "□" : .Cells(48, 42).VerticalAlignment = CellVerticalAlignment.Center : .Cells(48, 42).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(48, 42).Font = wfont1
            Else
                Call .AddSpanCell(48, 39, 2, 1)
                .Cells(48, 39).Value = "□" : .Cells(48, 39).VerticalAlignment = CellVerticalAlignment.Center : .Cells(48, 39).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(48, 39).Font = wfont1
                Call .AddSpanCell(48, 42, 2, 1)
                .Cells(48, 42).Value = "▣" : .Cells(48, 42).VerticalAlignment = CellVerticalAlignment.Center : .Cells(48, 42).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(48, 42).Font = wfont1
            End If

            Call .AddSpanCell(53, 5, 2, 31)
            .Cells(53, 5).Value = "5. 흉부 진찰소견상 Rale(Crakle) :"
            .Cells(53, 5).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(53, 5).HorizontalAlignment = CellHorizontalAlignment.Left
            .Cells(53, 5).Font = wfont1

            Call .AddSpanCell(53, 37, 2, 2)
            .Cells(53, 37).Value = "유"
            .Cells(53, 37).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(53, 37).HorizontalAlignment = CellHorizontalAlignment.Right
            .Cells(53, 37).Font = wfont1


            Call .AddSpanCell(53, 40, 2, 2)
            .Cells(53, 40).Value = "무"
            .Cells(53, 40).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(53, 40).HorizontalAlignment = CellHorizontalAlignment.Right
            .Cells(53, 40).Font = wfont1

            ' Q5 follows the same rule at row 53.
            If openR.Q5 = 1 Then
                Call .AddSpanCell(53, 39, 2, 1)
                .Cells(53, 39).Value = "▣" : .Cells(53, 39).VerticalAlignment = CellVerticalAlignment.Center : .Cells(53, 39).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(53, 39).Font = wfont1
                Call .AddSpanCell(53, 42, 2, 1)
                .Cells(53, 42).Value = "□" : .Cells(53, 42).VerticalAlignment = CellVerticalAlignment.Center : .Cells(53, 42).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(53, 42).Font = wfont1
            Else
                Call .AddSpanCell(53, 39, 2, 1)
                .Cells(53, 39).Value = "□" : .Cells(53, 39).VerticalAlignment = CellVerticalAlignment.Center : .Cells(53, 39).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(53, 39).Font = wfont1
                Call .AddSpanCell(53, 42, 2, 1)
                .Cells(53, 42).Value = "▣" : .Cells(53, 42).VerticalAlignment = CellVerticalAlignment.Center : .Cells(53, 42).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(53, 42).Font = wfont1
            End If

            Call .AddSpanCell(57, 5, 2, 31)
            .Cells(57, 5).Value = "6. 혈액가스 이상 (PaO2 < 60mmHg 등) :"
            .Cells(57, 5).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(57, 5).HorizontalAlignment = CellHorizontalAlignment.Left
            .Cells(57, 5).Font = wfont1

            Call .AddSpanCell(57, 37, 2, 2)
            .Cells(57, 37).Value = "유"
            .Cells(57, 37).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(57, 37).HorizontalAlignment = CellHorizontalAlignment.Right
            .Cells(57, 37).Font = wfont1

            Call .AddSpanCell(57, 40, 2, 2)
            .Cells(57, 40).Value = "무"
            .Cells(57, 40).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(57, 40).HorizontalAlignment = CellHorizontalAlignment.Right
            .Cells(57, 40).Font = wfont1

            ' Q6 follows the same rule at row 57, the last checklist row.
            If openR.Q6 = 1 Then
                Call .AddSpanCell(57, 39, 2, 1)
                .Cells(57, 39).Value = "▣" : .Cells(57, 39).VerticalAlignment = CellVerticalAlignment.Center : .Cells(57, 39).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(57, 39).Font = wfont1
                Call .AddSpanCell(57, 42, 2, 1)
                .Cells(57, 42).Value = "□" : .Cells(57, 42).VerticalAlignment = CellVerticalAlignment.Center : .Cells(57, 42).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(57, 42).Font = wfont1
            Else
                Call .AddSpanCell(57, 39, 2, 1)
                .Cells(57, 39).Value = "□" : .Cells(57, 39).VerticalAlignment = CellVerticalAlignment.Center : .Cells(57, 39).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(57, 39).Font = wfont1
                Call .AddSpanCell(57, 42, 2, 1)
                .Cells(57, 42).Value = "▣" : .Cells(57, 42).VerticalAlignment = CellVerticalAlignment.Center : .Cells(57, 42).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(57, 42).Font = wfont1
            End If

            ' On evaluator row 63 the caption spans columns 19 to 23. The box columns 26 and 31
            ' sit directly left of the '의사' label (27 to 30) and the '간호사' label (32 to 35), and
            ' the evaluator name starts at column 36.
            Call .AddSpanCell(63, 19, 2, 5)
            .Cells(63, 19).Value = "평가자 :"
            .Cells(63, 19).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(63, 19).HorizontalAlignment = CellHorizontalAlignment.Right
            .Cells(63, 19).Font = wfont1

            Call .AddSpanCell(63, 27, 2, 4) : .Cells(63, 27).Value = "의사"
            .Cells(63, 27).VerticalAlignment = CellVerticalAlignment.Center : .Cells(63, 27).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(63, 27).Font = wfont1

            Call .AddSpanCell(63, 32, 2, 4) : .Cells(63, 32).Value = "간호사"
            .Cells(63, 32).VerticalAlignment = CellVerticalAlignment.Center : .Cells(63, 32).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(63, 32).Font = wfont1

            ' Doctor is trimmed and compared with the string "1", so a padded " 1" also matches.
            ' When it equals "1", the filled box goes in column 31, beside '간호사'. Any other value,
            ' including empty, fills column 26, beside '의사'. Exactly one of the two boxes is
            ' filled.
            If Trim(openR.Doctor) = "1" Then
                Call .AddSpanCell(63, 26, 2, 1)
                .Cells(63, 26).Value = "□" : .Cells(63, 26).VerticalAlignment = CellVerticalAlignment.Center : .Cells(63, 26).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(63, 26).Font = wfont1

                Call .AddSpanCell(63, 31, 2, 1)
                .Cells(63, 31).Value = "▣" : .Cells(63, 31).VerticalAlignment = CellVerticalAlignment.Center : .Cells(63, 31).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(63, 31).Font = wfont1
            Else
                Call .AddSpanCell(63, 26, 2, 1)
                .Cells(63, 26).Value = "▣" : .Cells(63, 26).VerticalAlignment = CellVerticalAlignment.Center : .Cells(63, 26).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(63, 26).Font = wfont1

                Call .AddSpanCell(63, 31, 2, 1)
                .Cells(63, 31).Value = "□" : .Cells(63, 31).VerticalAlignment = CellVerticalAlignment.Center : .Cells(63, 31).HorizontalAlignment = CellHorizontalAlignment.Left : .Cells(63, 31).Font = wfont1
            End If

            ' The evaluator name is printed whatever the Doctor value is, in the five columns 36
            ' to 40, just before the signature.
            Call .AddSpanCell(63, 36, 2, 5)
            .Cells(63, 36).Value = Trim(openR.Tester)
            .Cells(63, 36).VerticalAlignment = CellVerticalAlignment.Center
            .Cells(63, 36).HorizontalAlignment = CellHorizontalAlignment.Left
            .Cells(63, 36).Font = wfont1

            ' Stretch scales the image to fill the whole span, rows 62 and 63 and columns 41 to
            ' 43, whatever the image's own proportions.
            Dim imgType As New FarPoint.Win.Spread.CellType.ImageCellType
            imgType.Style = FarPoint.Win.RenderStyle.Stretch

            ' img1 starts as Nothing and is passed to modLtcDRG.EMRSignRead together with the
            ' record's signFile. The cell below receives whatever img1 holds after that call.
            Dim img1 As Image = Nothing
            Call modLtcDRG.EMRSignRead(openR.signFile, img1, "")

            ' The signature span starts one row above the evaluator row (62 rather than 63). It
            ' sits right of the name span, which ends at column 40.
            Call .AddSpanCell(62, 41, 2, 3)
            .Cells(62, 41).CellType = imgType
            .Cells(62, 41).Value = img1

            '테두리
            Call modComSpread.BorderSet(sprList.ActiveSheet, 2, 2, 66, 47, Nothing, True, True, True, True)
        End With

    End Sub

#End Region

End Class
End Namespace
