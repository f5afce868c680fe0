' Shows a patient list in a spread sheet for a chosen long-term-care evaluation indicator and
' year-month. The constructor fills in defaults, fills the indicator combo and selects a value in
' it. ListLoad runs when the form is shown and again on each search. It picks the sheet that
' matches the indicator code and calls that indicator's loader. The 지표5 loader fills its sheet
' from a DataTable, adding rows in blocks of 100 and trimming the extra rows at the end.
Imports cspModCommon
Imports cspModComSpread

Namespace dalnoRen
Partial Public Class frmLtcEvaluation
    Inherits DevComponents.DotNetBar.OfficeForm

    Public Sub New(ByVal cmbValue As String, ByVal nDate As Date)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        Call modComSpread.SpreadSetCursor(Me)
        ' A Date compared with Nothing is tested against the default Date value, so a caller who
        ' passes no real date gets the current date.
        If nDate = Nothing Then
            nDate = Date.Now
        End If
        YearMonthInput.Value = nDate
        ' In VB a String compared with Nothing is also true for an empty string, so both cases
        ' fall back to 지표5.
        If cmbValue = Nothing Then
            cmbValue = "지표5"
        End If

        Call SetCombo()

        Call clsEvCombo.Combo_SelectValue(cmbGubun, cmbValue)
        Call SetTitle()
    End Sub

    Private Sub frmLtcEvaluation_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The list loads on Shown rather than in the constructor, so the data is fetched after the
        ' form is on screen.
        Call ListLoad()
    End Sub
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Call ListLoad()
    End Sub
    Private Sub ListLoad()
        ' This runs at the start of every load; the 지표5 loader later reads doctor names through
        ' DoctorData.Find.GetModel.
        Call DoctorData.Find.SetList("")

        ' For example, March 2024 becomes "202403", which every loader below receives directly or
        ' split into parts.
        Dim Ym As String = Format(YearMonthInput.Value, "yyyyMM")
        Dim mCmb As String = clsEvCombo.Combo_GetSelectedValue(cmbGubun)
        Select Case mCmb
            Case "지표5"
                sprList.ActiveSheet = sprList.Sheets("유치도뇨관")
                Call ListLoad_유치도뇨관이있는환자분율(Ym)
            Case "지표6"
                sprList.ActiveSheet = sprList.Sheets("치매검사")
                Call ListLoad_치매환자중와MMSE치매척도검사실시환자분율(Ym)
            Case "지표7"
                sprList.ActiveSheet = sprList.Sheets("체중감소")
                Call ListLoad_전월비교5프로이상체중감소환자분율(Ym)

            Case "지표8"
                sprList.ActiveSheet = sprList.Sheets("욕창발생")
                Call ListLoad_욕창이새로생긴환자분율(Ym)
            ' 지표9 and 지표20 share one sheet, and the loader gets mCmb to tell them apart.
            Case "지표9", "지표20"
                sprList.ActiveSheet = sprList.Sheets("욕창개선")
                Call ListLoad_욕창개선환자분율(Ym, mCmb)
            Case "지표10"
                sprList.ActiveSheet = sprList.Sheets("통증개선")
                Call ListLoad_중등도이상통증개선환자분율(Ym)
            Case "지표11"
                sprList.ActiveSheet = sprList.Sheets("ADL개선")
                Call ListLoad_ADL개선환자분율(Ym)
            Case "지표12"
                sprList.ActiveSheet = sprList.Sheets("당뇨HbA1c")
                Call ListLoad_당뇨환자중HbA1c검사결과적정범위환자분율(Ym)
            Case "지표13"
                sprList.ActiveSheet = sprList.Sheets("장기입원")
                ' "202403" is split into year 2024 and month 3 by Left and Mid, then converted
                ' with Val.
                Call ListLoad_장기입원환자분율(Val(Microsoft.VisualBasic.Left(Ym, 4)), Val(Microsoft.VisualBasic.Mid(Ym, 5, 2)))
            Case "지표15"
                sprList.ActiveSheet = sprList.Sheets("유치도뇨관요로감염")
                Call ListLoad_유치도뇨관관련요로감염률(Ym)
            Case "지표16"
                ' The comparison is done on strings, which works because four-digit years sort the
                ' same way as text and as numbers: "2023" is less than "2024".
                If Microsoft.VisualBasic.Left(Ym, 4) >= "2024" Then
                    sprList.ActiveSheet = sprList.Sheets("DUR점검_2024")
                    Call ListLoad_의약품안전사용서비스점검률2024(Ym)
                Else
                    sprList.ActiveSheet = sprList.Sheets("DUR점검")
                    Call ListLoad_의약품안전사용서비스점검률(Val(Microsoft.VisualBasic.Left(Ym, 4)), Val(Microsoft.VisualBasic.Mid(Ym, 5, 2)))
                End If
            Case "지표17", "지표18"
                sprList.ActiveSheet = sprList.Sheets("항정신성의약품")
                ' 지표17 passes 항정신성의약품 and 지표18 passes 최면진정의약품. A code with no matching Case leaves
                ' the sheet unchanged.
                Call ListLoad_항정신성_최면진정의약품(Ym, If(mCmb = "지표17", clsEvaluation.SungbunOfMedicine.항정신성의약품, clsEvaluation.SungbunOfMedicine.최면진정의약품))
            Case "지표19"
                sprList.ActiveSheet = sprList.Sheets("지역사회복귀율")
                Call ListLoad_지역사회복귀율(Ym)

        End Select

    End Sub

    ''' <summary>
    ''' 지표5. 유치도뇨관이 있는 환자 분율
    ''' </summary>
    Private Sub ListLoad_유치도뇨관이있는환자분율(ByVal Ym As String)
        ' The old rows are cleared first, so unchecked flag cells below stay empty and are not
        ' left over from an earlier load.
        With sprList.Sheets("유치도뇨관")
            .RowCount = 0
        End With
        ' Starts at -1 so that the first increment writes to row 0.
        Dim Cnt As Integer = -1

        Dim dt As DataTable = clsEvaluation.GetDataTable_유치도뇨관(Ym, New clsProgessCell(Bar), Nothing, Nothing)
        With sprList.Sheets("유치도뇨관")
            ' A Nothing filter keeps every row. Sorting by 분자 descending puts the numerator rows
            ' first.
            Dim dr() As DataRow = dt.Select(Nothing, "분자 DESC, 분류, 차트번호")
            If dr.Length > 0 Then
                For Each dr1 As DataRow In dr
                    Cnt += 1
                    ' Rows are added in blocks of 100. For example, when Cnt reaches 100 with
                    ' RowCount at 100, RowCount becomes 200.
                    If .RowCount <= Cnt Then .RowCount += 100
                    Dim bunja As String = dr1.Item("분자")
                    Dim chartno As String = Trim(dr1.Item("차트번호") & "")
                    Dim pname As String = Trim(dr1.Item("수진자명") & "")
                    Dim startymd As String = Trim(dr1.Item("시작일자") & "")
                    Dim bunryu As String = Trim(dr1.Item("분류") & "")
                    Dim inymd As String = Trim(dr1.Item("입원일자") & "")
                    Dim inward As String = Trim(dr1.Item("병동") & "")
                    Dim rec As Structures.emrLtcDrgListRecord = dr1.Item("ldl")
                    ' Numerator rows are shown in blue across the whole row.
                    .Cells(Cnt, 0, Cnt, .ColumnCount - 1).ForeColor = If(bunja = "1", Color.Blue, Nothing)
                    .Cells(Cnt, .Columns("분자").Index).Value = If(bunja = "1", "▶", "")
                    .Cells(Cnt, .Columns("차트번호").Index).Value = chartno
                    .Cells(Cnt, .Columns("수진자명").Index).Value = pname
                    .Cells(Cnt, .Columns("시작일자").Index).Value = Set_Date(startymd)
                    .Cells(Cnt, .Columns("입원일자").Index).Value = Set_Date(inymd)
                    .Cells(Cnt, .Columns("병동").Index).Value = clsIt.GetBsCodeStr(inward)
                    .Cells(Cnt, .Columns("분류").Index).Value = bunryu
                    .Cells(Cnt, .Columns("분류").Index).ForeColor = If(bunryu = "고위험군", Color.Red, Color.Green)
                    .Cells(Cnt, .Columns("유형").Index).Value = modCommon.CodeMyungSeek("유형", rec.Yuhyung, False, "", False)
                    .Cells(Cnt, .Columns("진료실").Index).Value = rec.Jinchal & " " & DoctorData.Find.GetModel(rec.Jinchal, rec.Startymd).myung
                    .Cells(Cnt, .Columns("환자군분류").Index).Value = rec.pBunryu


                    If dr1.Item("변실금") = "1" Then .Cells(Cnt, .Columns("변실금").Index).Value = "√"
                    If dr1.Item("욕창3단계이상") = "1" Then .Cells(Cnt, .Columns("욕창3단계이상").Index).Value = "√"
                    If dr1.Item("혼수또는전적인도움이상_전체") = "1" Then .Cells(Cnt, .Columns("혼수&전적인도움이상(전체)").Index).Value = "√"
                    If dr1.Item("하지마비") = "1" Then .Cells(Cnt, .Columns("하지마비").Index).Value = "√"
                    If dr1.Item("사지마비") = "1" Then .Cells(Cnt, .Columns("사지마비").Index).Value = "√"
                    If dr1.Item("척수손상") = "1" Then .Cells(Cnt, .Columns("척수손상").Index).Value = "√"

                Next
            End If
            ' Trims the padding added in blocks of 100 down to the last row that holds data.
            .RowCount = .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1
        End With
        dt.Dispose()
        dt = Nothing
    End Sub

    ''' <summary>
    ''' Returns True when CheckYmd falls before StartYmd plus Month months. For example, start
    ''' 20240115 with 3 months gives 2024-04-15, and 20240401 returns True. If Set_Date returns
    ''' Nothing for either date, 0 is returned, which converts to False.
    ''' </summary>
    Private Function OverDateCheck(StartYmd As String, CheckYmd As String, Month As Integer) As Boolean
        Dim SDate As String = Set_Date(StartYmd)
        If SDate Is Nothing Then Return 0

        Dim CheckDate As String = Set_Date(CheckYmd)
        If CheckDate Is Nothing Then Return 0

        Return CDate(SDate).AddMonths(Month) > CDate(CheckDate)
    End Function

End Class
End Namespace
