' Shows a year's long-term-care evaluation indicators in a FarPoint spread, with one row per
' indicator and one column per month. The year combo picks the visible sheet: sheet 1 for 2024 and
' later, otherwise sheet 0, which also gets its own spans and row headers. The period combo picks
' which month columns are shaded and which months a search queries. SetState ties these together;
' the constructor calls it once, and later year changes call it again. Searching passes each
' indicator cell, wrapped in clsProgessCell, to a clsEvaluation method with the month key, while
' double-click and a right-click menu open per-indicator views.
Imports cspModCommon.modCommon
Imports cspModComSpread
Imports cspModComSpread.modComSpread
Imports DevExpressLib.ComboBoxEditL.Extensions
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Namespace dalnoRen
Public Class frmLtcEvaluationList
    ''' <summary>
    ''' The first two items are text keys that GetSearchMonths matches by value; every later item is
    ''' treated as a single month number.
    ''' </summary>
    Private Sub AddComboBoxOfGigan()
        cmbGigan.AddItem("평가기간")
        cmbGigan.AddItem("전체기간")

        For i As Integer = 1 To 12
            ' The month number is the first argument and "N월" the label, so GetSearchMonths can
            ' turn the selected value back into a month.
            cmbGigan.AddItem(i, $"{i}월")
        Next

        ' This runs before FormLoadChk is set, so the change handler exits early; SetState in the
        ' constructor applies the shading instead.
        cmbGigan.SelectedIndex = 0
    End Sub

    Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 추가 초기화 코드를 추가하세요.
        SpreadSetCursor(Me)

        ' The year list runs from 2015 through next year, e.g. 2015 to 2026 when the clock is in
        ' 2025, and the current year is preselected.
        Dim year As Integer = Date.Now.Year
        Dim endYear As Integer = Date.Now.AddYears(1).Year
        For i As Integer = 2015 To endYear
            cmbYear.Items.Add(i)
        Next
        cmbYear.Text = year

        ' Must precede SetState, because SetState reaches GetSearchMonths, which reads both
        ' cmbGigan and cmbYear.
        AddComboBoxOfGigan()
        SetState()
    End Sub

    Private Function GetYear() As Integer
        ' Val yields 0 for non-numeric text, and 0 selects sheet 0 in SetState.
        Return Val(cmbYear.Text)
    End Function

    ''' <summary>
    ''' Stays False until Load, so combo changes made inside the constructor do not rerun SetState
    ''' or SetLockMonth.
    ''' </summary>
    Private FormLoadChk As Boolean = False

    Private Sub frmLtcEvaluationList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FormLoadChk = True
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' The final True clears data only, so the colours and spans set by SetState survive a new
        ' search.
        With spr.Sheets(sheetIndex)
            .ClearRange(0, 0, .RowCount, .ColumnCount, True)
        End With

        cmbGigan.GetValue()
        Dim year As Integer = GetYear()
        ' Uses the default year and the current period choice; the loop below walks every month
        ' from the smallest to the largest, inclusive.
        Dim searchMonths = GetSearchMonths(,)
        Dim startMonth = searchMonths.Min()
        Dim endMonth = searchMonths.Max()
        ' Declared outside the month loop, so every month's call for each drug indicator receives
        ' the same variable.
        Dim 항정신성의약품_환자 As List(Of String) = Nothing
        Dim 최면진정의약품_환자 As List(Of String) = Nothing

        For month As Integer = startMonth To endMonth
            ' Month key in yyyyMM form, e.g. year 2023, month 3 gives "202303".
            Dim 당월_평가년월 = $"{year}{Format(month, "00")}"
            With spr.Sheets(sheetIndex)
                ' True only for January and July, matching the six-column half-year spans that
                ' SetSpreadSpan gives these rows on sheet 0.
                Dim 동적크롤링 As Boolean = month = 1 OrElse month = 7
                ' True for October 2020 or for July of 2021 onward; in those months the range
                ' indicators are queried from that month through December, e.g. "202207" to
                ' "202212".
                Dim 요양병원자료확인 = (month = 10 AndAlso year = 2020) OrElse (month = 7 AndAlso year >= 2021)
                ' The whole loop runs on the UI thread, so this lets the form repaint and show
                ' progress between months.
                Application.DoEvents()

                ' Matches SetState, which shows sheet 1 from 2024; this branch queries that
                ' sheet's indicator set, including 욕창처치 and a monthly DUR check.
                If year >= 2024 Then
                    ' One call fills three rows of the same month column: the overall, high-risk
                    ' and low-risk catheter rows.
                    clsEvaluation.GetDataTable_유치도뇨관(
                        당월_평가년월,
                        New clsProgessCell(.Cells(.Rows("유치도뇨관_전체").Index, .Columns($"{month}월").Index)),
                        New clsProgessCell(.Cells(.Rows("유치도뇨관_고위험군").Index, .Columns($"{month}월").Index)),
                        New clsProgessCell(.Cells(.Rows("유치도뇨관_저위험군").Index, .Columns($"{month}월").Index)))

                    If 동적크롤링 Then
                        clsEvaluation.GetDataTable_항정신성의약품처방환자비율(당월_평가년월, clsEvaluation.SungbunOfMedicine.항정신성의약품, 항정신성의약품_환자, New clsProgessCell(.Cells(.Rows("항정신성의약품").Index, .Columns($"{month}월").Index)))
                    End If

                    ' From 2024, DUR is queried per month with a single month key instead of a
                    ' month range.
                    clsEvaluation.GetDataTable_DUR점검2024(
                        당월_평가년월,
                        New clsProgessCell(.Cells(.Rows("DUR점검").Index, .Columns($"{month}월").Index)))

                    clsEvaluation.GetDataTable_욕창처치(
                        당월_평가년월,
                        New clsProgessCell(.Cells(.Rows("욕창처치").Index, .Columns($"{month}월").Index))
                        )

                    clsEvaluation.GetDataTable_욕창발생(
                        당월_평가년월,
                        New clsProgessCell(.Cells(.Rows("욕창발생").Index, .Columns($"{month}월").Index)))

                    clsEvaluation.GetDataTable_욕창개선(
                         당월_평가년월,
                         New clsProgessCell(.Cells(.Rows("욕창개선").Index, .Columns($"{month}월").Index)))

                    clsEvaluation.GetDataTable_ADL개선(
                        당월_평가년월,
                        New clsProgessCell(.Cells(.Rows("ADL개선").Index, .Columns($"{month}월").Index)))

                    clsEvaluation.GetDataTable_당뇨HbA1c(
                        당월_평가년월,
                        New clsProgessCell(.Cells(.Rows("당뇨HbA1c").Index, .Columns($"{month}월").Index)))

                    If 요양병원자료확인 Then
                        clsEvaluation.GetDataTable_장기입원(
                            $"{year}{month:00}",
                            $"{year}12",
                            New clsProgessCell(.Cells(.Rows("장기입원").Index, .Columns($"{month}월").Index)))
                    End If

                    If 동적크롤링 Then
                        clsEvaluation.GetDataTable_지역사회복귀율(
                            당월_평가년월,
                            New clsProgessCell(.Cells(.Rows("지역사회복귀율").Index, .Columns($"{month}월").Index))
                            )
                    End If

                    clsEvaluation.GetDataTable_유치도뇨관요로감염(
                        당월_평가년월,
                        New clsProgessCell(.Cells(.Rows("유치도뇨관요로감염").Index, .Columns($"{month}월").Index)))

                    clsEvaluation.GetDataTable_통증개선(
                        당월_평가년월,
                        New clsProgessCell(.Cells(.Rows("통증개선").Index, .Columns($"{month}월").Index)))

                    ' Unlike the antipsychotic indicator, the hypnotic one is queried every month.
                    clsEvaluation.GetDataTable_최면진정의약품처방환자비율(당월_평가년월, clsEvaluation.SungbunOfMedicine.최면진정의약품, 최면진정의약품_환자, New clsProgessCell(.Cells(.Rows("최면진정의약품").Index, .Columns($"{month}월").Index)))
                Else
                    ' Before 2024, sheet 0 is active, with dementia and weight-loss rows instead
                    ' of pressure-ulcer treatment.
                    clsEvaluation.GetDataTable_유치도뇨관(
                        당월_평가년월,
                        New clsProgessCell(.Cells(.Rows("유치도뇨관_전체").Index, .Columns($"{month}월").Index)),
                        New clsProgessCell(.Cells(.Rows("유치도뇨관_고위험군").Index, .Columns($"{month}월").Index)),
                        New clsProgessCell(.Cells(.Rows("유치도뇨관_저위험군").Index, .Columns($"{month}월").Index)))

                    clsEvaluation.GetDataTable_치매검사(
                        당월_평가년월,
                        New clsProgessCell(.Cells(.Rows("치매검사").Index, .Columns($"{month}월").Index)))

                    If 동적크롤링 Then
                        clsEvaluation.GetDataTable_항정신성의약품처방환자비율(당월_평가년월, clsEvaluation.SungbunOfMedicine.항정신성의약품, 항정신성의약품_환자, New clsProgessCell(.Cells(.Rows("항정신성의약품").Index, .Columns($"{month}월").Index)))
                    End If

                    clsEvaluation.GetDataTable_체중감소(
                        당월_평가년월,
                        New clsProgessCell(.Cells(.Rows("체중감소").Index, .Columns($"{month}월").Index)))

                    clsEvaluation.GetDataTable_욕창발생(
                         당월_평가년월,
                         New clsProgessCell(.Cells(.Rows("욕창발생").Index, .Columns($"{month}월").Index)))

                    clsEvaluation.GetDataTable_욕창개선(
                        당월_평가년월,
                        New clsProgessCell(.Cells(.Rows("욕창개선").Index, .Columns($"{month}월").Index)))

                    clsEvaluation.GetDataTable_통증개선(
                         당월_평가년월,
                         New clsProgessCell(.Cells(.Rows("통증개선").Index, .Columns($"{month}월").Index)))

                    clsEvaluation.GetDataTable_ADL개선(
                        당월_평가년월,
                        New clsProgessCell(.Cells(.Rows("ADL개선").Index, .Columns($"{month}월").Index)))

                    clsEvaluation.GetDataTable_당뇨HbA1c(
                        당월_평가년월,
                        New clsProgessCell(.Cells(.Rows("당뇨HbA1c").Index, .Columns($"{month}월").Index)))

                    ' In January, the long-stay indicator is queried for January to June and
                    ' written into the 1월 cell, which SetSpreadSpan merges over six columns.
                    If month = 1 Then
                        clsEvaluation.GetDataTable_장기입원(
                            $"{year}01",
                            $"{year}06",
                            New clsProgessCell(.Cells(.Rows("장기입원").Index, .Columns("1월").Index)))
                    End If

                    ' The second half-year range starts at the current month and goes into that
                    ' month's column, e.g. October 2020 covers "202010" to "202012".
                    If 요양병원자료확인 Then
                        clsEvaluation.GetDataTable_장기입원(
                            $"{year}{month:00}",
                            $"{year}12",
                            New clsProgessCell(.Cells(.Rows("장기입원").Index, .Columns($"{month}월").Index)))
                    End If

                    ' Community return is only queried from 2022, the same year SetSpreadRowHeader
                    ' starts showing its row.
                    If year >= 2022 Then
                        If 동적크롤링 Then
                            clsEvaluation.GetDataTable_지역사회복귀율(
                                당월_평가년월,
                                New clsProgessCell(.Cells(.Rows("지역사회복귀율").Index, .Columns($"{month}월").Index)))
                        End If
                    End If

                    clsEvaluation.GetDataTable_유치도뇨관요로감염(
                        당월_평가년월,
                        New clsProgessCell(.Cells(.Rows("유치도뇨관요로감염").Index, .Columns($"{month}월").Index)))

                    ' DUR uses the same half-year scheme as the long-stay indicator: January
                    ' covers January to June in the 1월 cell.
                    If month = 1 Then
                        clsEvaluation.GetDataTable_DUR점검(
                            $"{year}01",
                            $"{year}06",
                            New clsProgessCell(.Cells(.Rows("DUR점검").Index, .Columns($"1월").Index)))
                    End If

                    If 요양병원자료확인 Then
                        clsEvaluation.GetDataTable_DUR점검(
                            $"{year}{month:00}",
                            $"{year}12",
                            New clsProgessCell(.Cells(.Rows("DUR점검").Index, .Columns($"{month}월").Index)))
                    End If

                    clsEvaluation.GetDataTable_최면진정의약품처방환자비율(당월_평가년월, clsEvaluation.SungbunOfMedicine.최면진정의약품, 최면진정의약품_환자, New clsProgessCell(.Cells(.Rows("최면진정의약품").Index, .Columns($"{month}월").Index)))

                End If


            End With
        Next
    End Sub

    Private Sub spr_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles spr.CellDoubleClick
        ' Header double-clicks are ignored, since they have no indicator or month.
        If e.ColumnHeader OrElse e.RowHeader Then Exit Sub
        With spr.Sheets(sheetIndex)
            Dim 지표코드 = Get_Indicator(e.Row)
            ' The column's Tag holds the month, and Val takes its leading number; an empty tag
            ' gives 0, so "2023-00-01" fails IsDate and nothing opens.
            Dim 평가월 = .Columns(e.Column).Tag.ToString
            Dim year = GetYear()
            Dim month = CInt(Val(평가월))
            Dim date_평가월 = $"{year}-{Format(month, "00")}-01"
            If IsDate(date_평가월) Then
                Dim frm = New frmLtcEvaluation(지표코드, CDate(date_평가월))
                frm.Show()
                ' Cancelling stops the spread's default double-click handling once the detail form
                ' is shown.
                e.Cancel = True
            End If
        End With
    End Sub


    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Maps a row's Tag to its indicator code; all three catheter rows share 지표5, and an unlisted
    ''' tag returns Nothing.
    ''' </summary>
    Private Function Get_Indicator(Row As Integer) As String
        Dim rowTag As String = spr.Sheets(sheetIndex).Rows(Row).Tag.ToString
        Dim 지표 As String = Nothing
        Select Case rowTag
            Case "유치도뇨관_전체", "유치도뇨관_고위험군", "유치도뇨관_저위험군"
                지표 = "지표5"
            Case "치매검사"
                지표 = "지표6"
            Case "체중감소"
                지표 = "지표7"
            Case "욕창발생"
                지표 = "지표8"
            Case "욕창개선"
                지표 = "지표9"
            Case "통증개선"
                지표 = "지표10"
            Case "ADL개선"
                지표 = "지표11"
            Case "당뇨HbA1c"
                지표 = "지표12"
            Case "장기입원"
                지표 = "지표13"
            Case "유치도뇨관요로감염"
                지표 = "지표15"
            Case "DUR점검"
                지표 = "지표16"
            Case "항정신성의약품"
                지표 = "지표17"
            Case "최면진정의약품"
                지표 = "지표18"
            Case "지역사회복귀율"
                지표 = "지표19"
            Case "욕창처치"
                지표 = "지표20"
            Case Else
        End Select
        Return 지표
    End Function

    Private Sub spr_CellClick(sender As Object, e As CellClickEventArgs) Handles spr.CellClick
        ' Only a right-click on a body cell opens the menu.
        If e.ColumnHeader Then Exit Sub
        If e.Button <> Windows.Forms.MouseButtons.Right Then Exit Sub

        With spr.Sheets(sheetIndex)
            ' Moves the active cell first, because 검색기준조회 reads ActiveRowIndex to find the row's
            ' indicator.
            .SetActiveCell(e.Row, e.Column)
            ctms.Show(Windows.Forms.Cursor.Position)
        End With
    End Sub

    Private Sub 검색기준조회_Click(sender As Object, e As EventArgs) Handles 검색기준조회.Click
        Dim 지표 = Get_Indicator(spr.Sheets(sheetIndex).ActiveRowIndex)
        ' Trim turns Nothing into "", so rows without an indicator code do nothing.
        If Not Trim(지표) = "" Then
            Dim cls_eval = New clsEvaluation
            cls_eval.EvaluationIndicatorLoad(GetYear(), 지표)
        End If
    End Sub
    ''' <summary>
    ''' A year of 0 means the combo's year, and onlyBaseGigan forces the evaluation-period months
    ''' whatever the period combo shows.
    ''' </summary>
    Private ReadOnly Property GetSearchMonths(Optional year As Integer = 0, Optional onlyBaseGigan As Boolean = False) As List(Of Integer)
        Get
            If year = 0 Then year = GetYear()

            If onlyBaseGigan OrElse cmbGigan.GetValue = "평가기간" Then
                Return clsEvaluation.GetSearchMonths(year, 7)
            End If

            Dim result = cmbGigan.GetValue

            Select Case result
                Case "전체기간"
                    Return New List(Of Integer) From {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12}
                Case Else
                    ' A month item returns its value as a single-element list, e.g. the "3월" item
                    ' gives {3}.
                    Return New List(Of Integer) From {cmbGigan.GetValue}
            End Select
        End Get
    End Property

    Private Sub cmbGigan_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbGigan.SelectedIndexChanged

        ' Skips changes made before Load.
        If FormLoadChk = False Then Exit Sub

        SetLockMonth()
    End Sub

    Private Sub cmbYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbYear.SelectedIndexChanged
        If FormLoadChk = False Then Exit Sub
        SetState()
    End Sub

    Private sheetIndex As Integer

    Private Sub SetState()
        ' e.g. 2023 gives sheet 0 and 2024 gives sheet 1; the hidden sheet is the other one.
        sheetIndex = If(GetYear >= 2024, 1, 0)
        Select Case sheetIndex
            Case 1
                spr.Sheets(1).Visible = True
                spr.Sheets(0).Visible = False
            Case Else
                spr.Sheets(0).Visible = True
                spr.Sheets(1).Visible = False
        End Select

        ' Must run after sheetIndex is set, because SetLockMonth shades the sheet it names.
        SetLockMonth()

        ' Spans and row headers are only set up for the pre-2024 sheet.
        If sheetIndex = 0 Then
            SetSpreadSpan()
        End If

        If sheetIndex = 0 Then
            SetSpreadRowHeader()
        End If

        SetTitle()
    End Sub

    Private Sub SetLockMonth()
        With spr.Sheets(sheetIndex)
            ' Every column is greyed first and then the searched months are cleared, so choosing
            ' "3월" leaves only the 3월 column unshaded.
            .Columns(0, .ColumnCount - 1).BackColor = Drawing.Color.LightGray
            Dim monthlist = Me.GetSearchMonths()
            For Each mon In monthlist
                .Columns(.Columns($"{mon}월").Index).BackColor = Drawing.Color.Empty
            Next
        End With

    End Sub

    Private Sub SetSpreadSpan()
        Dim year = GetYear()
        With spr.Sheets(sheetIndex)
            ' Spans follow the evaluation period, not the period combo, so they do not change when
            ' a single month is chosen.
            Dim monthlist = Me.GetSearchMonths(, True)
            Dim longtimeContainerRowIndex = {
                .Rows("장기입원").Index,
                .Rows("DUR점검").Index
            }

            ' Old spans are removed first, so spans from a previous year do not remain when the
            ' year changes.
            .ClearSpanCells()

            For Each rowIndex In longtimeContainerRowIndex
                ' Each range row gets a January–June span plus one starting at the first
                ' evaluation month; if the period were July to December, the second would cover
                ' six columns from 7월.
                .AddSpanCell(rowIndex, .Columns("1월").Index, 1, 6)
                .AddSpanCell(rowIndex, .Columns($"{monthlist.Min}월").Index, 1, monthlist.Count)
            Next

            ' Half-year spans for community return exist only from 2022, when that indicator is
            ' queried and shown.
            If year >= 2022 Then
                Dim jijukBokgwi = {1, 7}
                For Each month As Integer In jijukBokgwi
                    .AddSpanCell(.Rows("지역사회복귀율").Index, .Columns($"{month}월").Index, 1, 6)
                Next
            End If

            Dim 항정신성의약품 = {1, 7}
            For Each month As Integer In 항정신성의약품
                .AddSpanCell(.Rows("항정신성의약품").Index, .Columns($"{month}월").Index, 1, 6)
            Next

        End With
    End Sub

    Private Sub SetSpreadRowHeader()
        If sheetIndex > 0 Then
            Return
        End If

        With spr.Sheets(sheetIndex)
            Dim index = .Rows("욕창개선").Index
            ' From 2022 the header for the ulcer-improvement row gains the skin-treatment wording.
            .RowHeader.Cells(index, 0).Value = $" ◎ {If(GetYear() >= 2022, "피부문제 처치를 통한 ", "")}욕창 개선 환자분율"

            ' Dementia and weight-loss rows show only before 2022, and community return only from
            ' 2022.
            .Rows("치매검사").Visible = GetYear() < 2022
            .Rows("체중감소").Visible = GetYear() < 2022
            .Rows("지역사회복귀율").Visible = GetYear() >= 2022
        End With
    End Sub

    Private Sub SetTitle()
        Me.Text = clsEvaluation.GetTitle(GetYear())
        lblTitle.Text = clsEvaluation.GetTitle(GetYear())
    End Sub

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        ' The file title includes the year, e.g. "... (2023년)".
        SaveExcel($"{clsEvaluation.GetTitle(GetYear())} ({GetYear()}년)", spr, True, True, True)
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Dim printDate As String = Format(Date.Now, "yyyy-MM-dd")
        Dim font As String = clsSpreadPrint.TitleFont
        Dim font_head As String = clsSpreadPrint.HeaderFont

        ' These are FarPoint print header codes: /c centres, /l left-aligns, /r right-aligns, /n
        ' breaks the line and /p is the page number.
        Dim title = $"/c{font}{clsEvaluation.GetTitle(GetYear())}/n /n "
        Dim footer As String = "/l" & font_head & "출력일자 : " & printDate & "/c" & font_head & "조회년도: " & GetYear() & "/r#Page : /p/n "

        ' Prints the spread's ActiveSheetIndex, with the column and row headers shown.
        clsSpreadPrint.SpreadPrint(spr, spr.ActiveSheetIndex, title, footer, True, PrintHeader.Show, PrintHeader.Show)
    End Sub
End Class
End Namespace
