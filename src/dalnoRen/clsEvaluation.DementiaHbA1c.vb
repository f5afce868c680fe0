Namespace dalnoRen
Partial Public Class clsEvaluation

    ' Evaluations (index 0, types 04/05) started in the month, one per stay, as ldlReadFromRs reads them.
    Private Shared Function GetMonthLdlRows(Ym As String, Optional where As String = "") As DataTable
        ' Grouping by business, chart, type and admission date returns one row per stay even when
        ' the stay has several evaluations started in the month.
        Return ParamSelect(" SELECT *, " & Decryptsql("ldl_jumin", "ldljumin") & " FROM ltcdrglist " &
                           " WHERE ldl_index = '0' AND ldl_yuhyung IN ('04', '05') AND ldl_startymd LIKE @p0 AND ldl_dc <> '1' " & where &
                           " GROUP BY ldl_saup, ldl_chart, ldl_yuhyung, ldl_ibymd ", Ym & "%")
    End Function

    ' 지표6. 치매 환자(치매 상병 또는 F1 치매) 중 MMSE(6개월 이내)와 CDR 또는 GDS(12개월 이내)를 모두 실시한 환자
    Friend Shared Function GetDataTable_치매검사(Ym As String, clsCell As iProgressCell) As DataTable
        Dim result As New DataTable
        For Each col In {"분자", "시작일자", "차트번호", "수진자명", "입원일자", "병동", "치매여부", "상병", "mmse_ymd", "mmse_value", "cdr_ymd", "cdr_value", "gds_ymd", "gds_value"}
            result.Columns.Add(col, GetType(String))
        Next
        ' Carries the whole record in each row, alongside the display columns, for the caller.
        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))

        Dim dt = GetMonthLdlRows(Ym)
        Dim c = 0
        For Each dr As DataRow In dt.Rows
            Dim ldlR = ldlReadFromRs(dr)
            c += 1
            ' c counts every stay read, including ones skipped below, so progress reaches 100 on
            ' the last row.
            If clsCell Is Nothing = False Then clsCell.ProgressValue(c / dt.Rows.Count * 100)

            '치매 상병: F00~F03, G30 (상병이력 dd_gubun 'C', 해당월 말일까지)
            Dim 상병 As New List(Of String)
            Dim hisTbl As String = HistoryTableNameSeek(ldlR.Chart, False)
            ' Without a history table, only the F1 dementia flag can admit the stay.
            If TableExists(WSREC.DBDir, hisTbl) Then
                ' The "31" bound works as a string comparison in any month, since "20240231" still
                ' sorts after every February date.
                For Each sb As DataRow In ParamSelect($" SELECT dd_code, dd_myung FROM {hisTbl} WHERE dd_chart = @p0 AND dd_gubun = 'C' AND dd_ymd <= @p1 " &
                                                      " AND (LEFT(dd_code, 3) IN ('F00', 'F01', 'F02', 'F03', 'G30')) GROUP BY dd_code, dd_myung ", ldlR.Chart, Ym & "31").Rows
                    상병.Add(Trim(sb("dd_code") & "") & " " & Trim(sb("dd_myung") & ""))
                Next
            End If
            Dim 치매여부 As String = If(ldlR.DiseaseFlags(23) = 1, "1", "0")
            ' Stays with neither the flag nor a matching diagnosis are left out entirely, so they
            ' are not in the denominator.
            If 치매여부 = "0" AndAlso 상병.Count = 0 Then Continue For

            Dim sDate As Date = getDate(ldlR.Startymd, Nothing)
            Dim mmse As String = If(Trim(ldlR.KmmseTestedCode) = "1", ldlR.KmmseTestDate, "")
            Dim cdr As String = If(ldlR.CdrTestedCode = 1, ldlR.CdrTestDate, "")
            Dim gds As String = If(ldlR.GdsTestedCode = 1, ldlR.GdsTestDate, "")
            ' Compares yyyyMMdd strings against the start date moved back; a start of 20240315
            ' with 6 months gives 20230915, so 20230914 fails. An empty date never counts, and
            ' there is no upper bound.
            Dim inTerm = Function(ymd As String, months As Integer) ymd <> "" AndAlso ymd >= Format(sDate.AddMonths(-months), "yyyyMMdd")
            Dim 분자 As Boolean = inTerm(mmse, 6) AndAlso (inTerm(cdr, 12) OrElse inTerm(gds, 12))

            result.Rows.Add(If(분자, "1", "0"), ldlR.Startymd, ldlR.Chart, ldlR.Suname, ldlR.Ibymd, ldlR.Byungsil, 치매여부, Join(상병.ToArray, ", "),
                            mmse, If(mmse = "", "", CStr(ldlR.KmmseScore)), cdr, If(cdr = "", "", CStr(ldlR.CdrScore)),
                            gds, If(gds = "", "", CStr(ldlR.GdsScore)), ldlR)
        Next
        dt.Dispose()

        ' Reports numerator stays against every dementia stay listed.
        If clsCell Is Nothing = False Then clsCell.ProgressEnd(result.Select("분자 = '1'").Count, result.Rows.Count)

        Return result
    End Function

    ' 지표12. 당뇨(F1 당뇨) 환자 중 HbA1c 검사를 한 환자(분모) 가운데 결과가 적정범위(8.0% 이하)인 환자(분자)
    Friend Shared Function GetDataTable_당뇨HbA1c(Ym As String, clsCell As iProgressCell) As DataTable
        Dim result As New DataTable
        For Each col In {"분자", "시작일자", "차트번호", "수진자명", "입원일자", "병동", "HbA1c검사여부", "HbA1c검사일자", "HbA1c결과"}
            result.Columns.Add(col, GetType(String))
        Next
        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))

        ' Only stays with the F1 diabetes flag (ldl_f1_a = 1) are read.
        Dim dt = GetMonthLdlRows(Ym, " AND ldl_f1_a = 1 ")
        Dim c = 0
        For Each dr As DataRow In dt.Rows
            Dim ldlR = ldlReadFromRs(dr)
            Dim 검사 As Boolean = Val(ldlR.HbA1cTestCode) = 1
            ' 8.0 counts and 8.1 does not, and a tested stay with a recorded value of 0 stays in
            ' the denominator without reaching the numerator.
            Dim 분자 As Boolean = 검사 AndAlso ldlR.HbA1cValue > 0 AndAlso ldlR.HbA1cValue <= 8.0

            result.Rows.Add(If(분자, "1", "0"), ldlR.Startymd, ldlR.Chart, ldlR.Suname, ldlR.Ibymd, ldlR.Byungsil, If(검사, "1", "0"),
                            If(검사, ldlR.HbA1cTestDate, ""), If(검사, CStr(ldlR.HbA1cValue), ""), ldlR)

            ' Unlike the dementia indicator, this count is taken after the row is added, and no
            ' stay is skipped.
            c += 1
            If clsCell Is Nothing = False Then clsCell.ProgressValue(c / dt.Rows.Count * 100)
        Next
        dt.Dispose()

        ' The denominator is the tested stays only, although the table also lists untested
        ' diabetic stays.
        If clsCell Is Nothing = False Then clsCell.ProgressEnd(result.Select("분자 = '1'").Count, result.Select("HbA1c검사여부 = '1'").Count)

        Return result
    End Function

End Class
End Namespace
