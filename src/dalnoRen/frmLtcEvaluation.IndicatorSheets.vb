Imports FarPoint.Win.Spread

Namespace dalnoRen
Partial Public Class frmLtcEvaluation
    Inherits DevComponents.DotNetBar.OfficeForm

    ' Fills an indicator sheet from its table: column X goes to the sheet column X, else 해당월X, and
    ' 이전X to 전월X; numerator rows first in blue with ▶, dates as dates, 병동 by name, the columns
    ' named in checks (and Boolean ones) as √, then 유형/진료실/환자군분류 from the row's record.
    Private Sub ListLoad_Sheet(sheetName As String, dt As DataTable, rowAction As Action(Of Integer, DataRow), ParamArray checks() As String)
        ' When the table has a 분자 column, the sort key is 분자 descending, then 차트번호. Without that
        ' column, rows sort by 차트번호 alone and no row gets the blue colour.
        Dim hasBunja As Boolean = dt.Columns.Contains("분자")
        With sprList.Sheets(sheetName)
            ' Setting RowCount to 0 drops whatever the sheet showed before, so each load starts
            ' from an empty sheet.
            .RowCount = 0
            Dim nCnt As Integer = -1
            For Each dr As DataRow In dt.Select("", If(hasBunja, "분자 DESC, 차트번호", "차트번호"))
                nCnt += 1
                ' Rows grow in blocks of 100 as the index reaches the count. For example, 250
                ' records grow the sheet to 300 rows, and the trim after the loop cuts it back to
                ' the last row holding data.
                If .RowCount <= nCnt Then .RowCount += 100
                Dim nGbn As String = If(hasBunja, Trim(dr.Item("분자") & ""), "")
                .Cells(nCnt, 0, nCnt, .ColumnCount - 1).ForeColor = If(nGbn = "1", Color.Blue, Color.Empty)

                For Each col As DataColumn In dt.Columns
                    Dim name As String = col.ColumnName
                    ' A table column with no sheet column of the same name is tried under a
                    ' prefixed name. For example, 이전점수 becomes 전월점수 and 점수 becomes 해당월점수. If
                    ' neither name exists, the value is skipped.
                    If .Columns(name) Is Nothing Then name = If(name.StartsWith("이전"), "전월" & name.Substring(2), "해당월" & name)
                    If .Columns(name) Is Nothing Then Continue For
                    Dim v As Object = dr.Item(col)
                    Dim s As String = Trim(v & "")
                    ' The branches are tested in order, so a name ending in 일자 is formatted as a
                    ' date even when it is also listed in checks. Checks must use the sheet column
                    ' name, not the table column name.
                    If name = "분자" Then
                        v = If(s = "1", "▶", "")
                    ElseIf name = "병동" Then
                        v = clsIt.GetBsCodeStr(s)
                    ElseIf name.EndsWith("일자") Then
                        v = Set_Date(s)
                    ElseIf TypeOf v Is Boolean OrElse checks.Contains(name) Then
                        v = If(s = "1" OrElse s = "True", "√", "")
                    End If
                    .Cells(nCnt, .Columns(name).Index).Value = v
                Next

                ' Every table passed in must carry an ldl column holding this record. The three
                ' columns below overwrite anything the table loop already put in them.
                Dim rec As Structures.emrLtcDrgListRecord = dr.Item("ldl")
                If .Columns("유형") IsNot Nothing Then .Cells(nCnt, .Columns("유형").Index).Value = modCommon.CodeMyungSeek("유형", rec.Yuhyung, False, "", False)
                If .Columns("진료실") IsNot Nothing Then .Cells(nCnt, .Columns("진료실").Index).Value = rec.Jinchal & " " & DoctorData.Find.GetModel(rec.Jinchal, rec.Startymd).myung
                If .Columns("환자군분류") IsNot Nothing Then .Cells(nCnt, .Columns("환자군분류").Index).Value = rec.pBunryu
                ' rowAction runs last, so its writes replace any cell values set above for that
                ' row.
                If rowAction IsNot Nothing Then rowAction(nCnt, dr)
            Next
            .RowCount = .GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
        End With
        ' The table is disposed here, so callers must not use it after passing it in.
        dt.Dispose()
    End Sub

    ' The half year of year/month as its first and last yyyyMM (the second half of 2020 starts in October).
    Private Shared Function HalfYear(year As Integer, month As Integer) As (String, String)
        ' The month is padded to two digits. For example, (2023, 3) gives 202301–202306, (2021, 8)
        ' gives 202107–202112, and (2020, 8) gives 202010–202012.
        If month <= 6 Then Return ($"{year}01", $"{year}06")
        Return ($"{year}{If(year = 2020, 10, 7):00}", $"{year}12")
    End Function

    ' 지표9 욕창개선 / 지표20 욕창처치: one sheet, the 2022+ skin-care columns from I-5 a..d.
    Private Sub ListLoad_욕창개선환자분율(Ym As String, 지표 As String)
        ' Only "지표20" selects the 욕창처치 query. Any other value selects 욕창개선, and both results go to
        ' the same sheet.
        Dim dt As DataTable = If(지표 = "지표20", clsEvaluation.GetDataTable_욕창처치(Ym, New clsProgessCell(Bar)), clsEvaluation.GetDataTable_욕창개선(Ym, New clsProgessCell(Bar)))
        ListLoad_Sheet("욕창개선", dt, Sub(r, dr)
                                       Dim rec As Structures.emrLtcDrgListRecord = dr.Item("ldl")
                                       Dim names = {"압력도구", "체위변경", "영양공급", "드레싱"}
                                       With sprList.Sheets("욕창개선")
                                           ' Flags 1 to 4 map to the four named columns. They are
                                           ' written for every year, even when SetSpreadColumns
                                           ' hides these columns before 2022.
                                           For i As Integer = 0 To 3
                                               .Cells(r, .Columns(names(i)).Index).Value = If(rec.SkinTreatmentFlags(i + 1) = 1, "√", "")
                                           Next
                                       End With
                                   End Sub)
    End Sub

    Private Sub ListLoad_중등도이상통증개선환자분율(Ym As String)
        ListLoad_Sheet("통증개선", clsEvaluation.GetDataTable_통증개선(Ym, New clsProgessCell(Bar)), Nothing)
    End Sub

    Private Sub ListLoad_ADL개선환자분율(Ym As String)
        ListLoad_Sheet("ADL개선", clsEvaluation.GetDataTable_ADL개선(Ym, New clsProgessCell(Bar)), Nothing)
    End Sub

    Private Sub ListLoad_당뇨환자중HbA1c검사결과적정범위환자분율(Ym As String)
        ' Listing HbA1c검사여부 in checks shows its "1" or "True" values as √.
        ListLoad_Sheet("당뇨HbA1c", clsEvaluation.GetDataTable_당뇨HbA1c(Ym, New clsProgessCell(Bar)), Nothing, "HbA1c검사여부")
    End Sub

    Private Sub ListLoad_장기입원환자분율(year As Integer, month As Integer)
        Dim term = HalfYear(year, month)
        ListLoad_Sheet("장기입원", clsEvaluation.GetDataTable_장기입원(term.Item1, term.Item2, New clsProgessCell(Bar)), Nothing)
    End Sub

    Private Sub ListLoad_유치도뇨관관련요로감염률(Ym As String)
        ' The 요로감염 column is shown as √ in the same way.
        ListLoad_Sheet("유치도뇨관요로감염", clsEvaluation.GetDataTable_유치도뇨관요로감염(Ym, New clsProgessCell(Bar)), Nothing, "요로감염")
    End Sub

    Private Sub ListLoad_의약품안전사용서비스점검률2024(Ym As String)
        ListLoad_Sheet("DUR점검_2024", clsEvaluation.GetDataTable_DUR점검2024(Ym, New clsProgessCell(Bar)), Nothing)
    End Sub

    Private Sub ListLoad_의약품안전사용서비스점검률(year As Integer, month As Integer)
        Dim term = HalfYear(year, month)
        ListLoad_Sheet("DUR점검", clsEvaluation.GetDataTable_DUR점검(term.Item1, term.Item2, New clsProgessCell(Bar)), Nothing)
    End Sub

    ' 지표17 항정신성 / 지표18 최면진정: one sheet.
    Private Sub ListLoad_항정신성_최면진정의약품(Ym As String, kind As clsEvaluation.SungbunOfMedicine)
        ' ysCodeList is passed as Nothing and is not read afterwards here.
        Dim ysCodeList As List(Of String) = Nothing
        Dim dt As DataTable
        ' Only 최면진정의약품 selects the hypnotic query. Every other kind uses the 항정신성 query, and both
        ' fill the 항정신성의약품 sheet.
        If kind = clsEvaluation.SungbunOfMedicine.최면진정의약품 Then
            dt = clsEvaluation.GetDataTable_최면진정의약품처방환자비율(Ym, kind, ysCodeList, New clsProgessCell(Bar))
        Else
            dt = clsEvaluation.GetDataTable_항정신성의약품처방환자비율(Ym, kind, ysCodeList, New clsProgessCell(Bar))
        End If
        ListLoad_Sheet("항정신성의약품", dt, Nothing)
    End Sub

    Private Sub ListLoad_지역사회복귀율(Ym As String)
        ' This rowAction replaces the name, admission date and both discharge columns after the
        ' generic fill. Codes the lookups do not know return Nothing, which leaves those cells
        ' blank.
        ListLoad_Sheet("지역사회복귀율", clsEvaluation.GetDataTable_지역사회복귀율(Ym, New clsProgessCell(Bar)), Sub(r, dr)
                                                                                                 Dim rec As Structures.emrLtcDrgListRecord = dr.Item("ldl")
                                                                                                 With sprList.Sheets("지역사회복귀율")
                                                                                                     .Cells(r, .Columns("수진자명").Index).Value = rec.Suname
                                                                                                     .Cells(r, .Columns("입원일자").Index).Value = Set_Date(rec.Ibymd)
                                                                                                     .Cells(r, .Columns("퇴원후거주지").Index).Value = GetString퇴원후거주지(Trim(dr.Item("퇴원후거주지") & ""))
                                                                                                     .Cells(r, .Columns("퇴원결과").Index).Value = GetString퇴원결과(Trim(dr.Item("퇴원결과") & ""))
                                                                                                 End With
                                                                                             End Sub)
    End Sub

End Class
End Namespace
