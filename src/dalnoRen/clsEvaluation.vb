Imports dalnoRen.Structures
Imports dalnoRen.modLtcDRG
Imports cspModCommon
Imports cspModCommon.modCommon
Imports MySql.Data.MySqlClient

Namespace dalnoRen
''' <summary>
''' Shared functions that each build a DataTable of per-patient rows for one evaluation indicator
''' and report progress through iProgressCell. Most of them read ltcdrglist rows for a yyyyMM month
''' through My_SELECT on myCon and turn each row into a record with ldlReadFromRs. The
''' month-over-month indicators pair that record with one from the previous month found by
''' TryGetPrevLdlR. Each row gets a "1"/"0" flag in its first column, and the count of "1" rows
''' together with the row count becomes the numerator/denominator pair sent to ProgressEnd.
''' </summary>
Public Class clsEvaluation

    ''' <summary>
    ''' Implemented by callers that display progress. ProgressValue is called once per processed
    ''' source row with a percentage. ProgressEnd is called once after the loop with a numerator and
    ''' a denominator. Every caller tests the cell for Nothing before calling it, so passing Nothing
    ''' turns reporting off.
    ''' </summary>
    Interface iProgressCell
        ''' <summary>
        ''' Callers pass c / cntT * 100, which is a Double. VB converts it to this Integer parameter
        ''' with banker's rounding: 1 of 3 rows gives 33.33 → 33, and 1 of 8 gives 12.5 → 12.
        ''' </summary>
        Sub ProgressValue(ProgValue As Integer)
        ''' <summary>
        ''' Boonja is the numerator and BoonMo the denominator. Most callers pass the number of
        ''' result rows whose 분자 is "1" and the result row count. The DUR functions pass their own
        ''' running totals instead, and GetDataTable_유치도뇨관 sends a high, low or combined count to
        ''' three different cells.
        ''' </summary>
        Sub ProgressEnd(Boonja As Integer, BoonMo As Integer)
    End Interface

    ''' <summary>
    ''' Chooses which ingredient-prefix list GetYsCodeList_Sungbun queries. Only 최면진정의약품 has its own
    ''' branch there, so 항정신성의약품 and any other value take the Case Else list.
    ''' </summary>
    Enum SungbunOfMedicine

        항정신성의약품
        최면진정의약품

    End Enum

    ''' <summary>
    ''' Maps an evaluation year to the cycle number shown in the title: 2025 and later → 7, 2024 →
    ''' 6, 2023 → 5, 2022 → 4, 2021 → 3, and anything earlier → 2 with the year shown as "2020". For
    ''' example, 2023 yields "요양병원 입원급여 적정성 평가 - 2023년[2주기 5차]".
    ''' </summary>
    Friend Shared Function GetTitle(year As Integer) As String
        Dim resultYear As String
        Dim resultCycle As Integer

        ' Case clauses are tested top-down and the first match wins, so the >= thresholds must
        ' stay in descending order. A new year has to be added above 2025, or it would be caught
        ' by an older branch.
        Select Case year
            Case >= 2025
                resultCycle = 7
                ' The Integer year is converted implicitly to the String resultYear. In the
                ' 2022-and-later branches the title shows the exact year that was passed in.
                resultYear = year
            Case >= 2024
                resultCycle = 6
                resultYear = year
            Case >= 2023
                resultCycle = 5
                resultYear = year
            Case >= 2022
                resultCycle = 4
                resultYear = year
            Case >= 2021
                resultCycle = 3
                resultYear = "2021" '2021년까지 같은 제목의 프로그램과 파일을 사용함.
            Case Else
                resultCycle = 2
                resultYear = "2020"
        End Select

        Return $"요양병원 입원급여 적정성 평가 - {resultYear}년[2주기 {resultCycle}차]"
    End Function

    ''' <summary>
    ''' Returns the month numbers of the evaluation period that contains month. From 2021 on, the
    ''' period is the half-year: months 7–12 if month &gt; 6, otherwise 1–6. For 2020 it is always
    ''' 10–12, whatever month is. Earlier years give 1–6. For example, (2022, 9) → 7,8,9,10,11,12.
    ''' Each Get builds a new list.
    ''' </summary>
    Friend Shared ReadOnly Property GetSearchMonths(year As Integer, month As Integer) As List(Of Integer)
        Get
            Dim resultList As New List(Of Integer)
            ' Appends every integer from sIndex to eIndex inclusive to the captured resultList.
            ' Each branch calls it once, so the list comes back in ascending order with no
            ' duplicates.
            Dim AddMonthsList = Sub(sIndex As Integer, eIndex As Integer)
                                    For i = sIndex To eIndex
                                        resultList.Add(i)
                                    Next
                                End Sub

            Select Case year
                Case >= 2021
                    If month > 6 Then
                        AddMonthsList(7, 12)
                    Else
                        AddMonthsList(1, 6)
                    End If

                Case 2020
                    AddMonthsList(10, 12)

                Case Else
                    AddMonthsList(1, 6)

            End Select

            Return resultList
        End Get
    End Property

    ''' <summary>
    ''' For the month Ym (yyyyMM), takes one ltcdrglist record per saup/chart/yuhyung/ibymd and sets
    ''' seven risk flags from its assessment fields. A record counts as 장기입원자 when
    ''' ContinenceAidFlags(7) is 1 and, from 2024, the 14-day check passes. Among those, records
    ''' with any risk flag go to the high count and the rest to the low count. clsCell receives high
    ''' plus low, clsCell_H the high count and clsCell_L the low count. All three use the full
    ''' result row count as the denominator.
    ''' </summary>
    Friend Shared Function GetDataTable_유치도뇨관(Ym As String, clsCell As iProgressCell, Optional clsCell_H As iProgressCell = Nothing, Optional clsCell_L As iProgressCell = Nothing) As DataTable
        ' Only rows marked 장기입원자 increase these two counters, so their sum can be smaller than the
        ' number of rows returned.
        Dim T_HCount As Integer = 0, T_LCount As Integer = 0

        Dim result As New DataTable
        result.Columns.Add("분자", GetType(String))
        result.Columns.Add("시작일자", GetType(String))
        result.Columns.Add("차트번호", GetType(String))
        result.Columns.Add("수진자명", GetType(String))
        result.Columns.Add("입원일자", GetType(String))
        result.Columns.Add("병동", GetType(String))
        result.Columns.Add("분류", GetType(String))
        result.Columns.Add("변실금", GetType(String))
        result.Columns.Add("욕창3단계이상", GetType(String))
        result.Columns.Add("혼수또는전적인도움이상_전체", GetType(String))
        result.Columns.Add("사지마비", GetType(String))
        result.Columns.Add("하지마비", GetType(String))
        result.Columns.Add("척수손상", GetType(String))
        ' Stores the whole emrLtcDrgListRecord in the row, so a caller can reach every field of
        ' the source record, including fields changed in this method.
        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))

        ' Selects every column plus the Decryptsql expression aliased ldljumin. ldlReadFromRs
        ' receives each row of this result.
        Dim sql As String = " SELECT *, " & Decryptsql("ldl_jumin", "ldljumin") & " FROM ltcdrglist "
        sql &= " WHERE ldl_index = '0' "
        sql &= " AND ldl_yuhyung IN ('04', '05') "
        ' Ym is pasted into the LIKE pattern unchanged, so "202403" matches start dates such as
        ' "20240301"…"20240331" when ldl_startymd holds yyyyMMdd text. A malformed Ym matches
        ' nothing or the wrong rows, because this method does no IsDate check.
        sql &= $" AND ldl_startymd LIKE '{Ym}%' "
        sql &= " AND ldl_dc <> '1' "
        sql &= " AND ldl_gubun <> '1' "
        ' Collapses the result to one row per saup/chart/yuhyung/ibymd. An admission with several
        ' records starting in the month appears only once.
        sql &= " GROUP BY ldl_saup, ldl_chart, ldl_yuhyung, ldl_ibymd "
        Dim dt = My_SELECT(myCon, sql, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            Dim i = 0
            Dim CntT = dt.Rows.Count

            For Each dr As DataRow In dt.Rows
                Dim 분자 As Boolean = False
                Dim 변실금 = "0"
                Dim 욕창3단계이상 = "0"
                Dim 혼수또는전적인도움이상_전체 = "0"
                Dim 사지마비 = "0"
                Dim 하지마비 = "0"
                Dim 척수손상 = "0"

                Dim ldlR = ldlReadFromRs(dr)

                ' Compares four-character strings, which orders four-digit years correctly ("2023"
                ' < "2024"). Before 2024 every record is evaluated. From 2024, records with
                ' Is의료최고도 set are skipped: they add no row, no count and no progress step.
                If Left(Ym, 4) < "2024" OrElse ldlR.Is의료최고도 = False Then
                    ' Only BowelContinenceCode 3 sets 변실금. Each risk check below that passes also
                    ' sets 분자, so any single flag makes the record high risk.
                    If ldlR.BowelContinenceCode = 3 Then
                        변실금 = "1"
                        분자 = True
                    End If

                    ' Indexes 3 and 4 of PressureUlcerCounts are checked. A positive count at
                    ' either one sets 욕창3단계이상. Lower indexes do not count here.
                    If ldlR.PressureUlcerCounts(3) > 0 Or ldlR.PressureUlcerCounts(4) > 0 Then
                        욕창3단계이상 = "1"
                        분자 = True
                    End If

                    ' The coma flag needs ComaCode 1 and every ActivityScores entry from 1 to 10
                    ' at 4 or more. The loop stops at the first score below 4. For example, all 4s
                    ' except index 7 = 3 leaves score10 False.
                    If ldlR.ComaCode = 1 Then
                        Dim score10 As Boolean = True
                        For a = 1 To 10
                            If ldlR.ActivityScores(a) < 4 Then
                                score10 = False
                                Exit For
                            End If
                        Next
                        If score10 = True Then
                            혼수또는전적인도움이상_전체 = "1"
                            분자 = True
                        End If
                    End If

                    ' DiseaseFlags index 5 sets 하지마비, index 6 sets 사지마비 and index 11 sets 척수손상. In
                    ' Rows.Add the values appear as 사지마비 then 하지마비, which matches the column order
                    ' at 94–95.
                    If ldlR.DiseaseFlags(5) = 1 Then
                        하지마비 = "1"
                        분자 = True
                    End If

                    If ldlR.DiseaseFlags(6) = 1 Then
                        사지마비 = "1"
                        분자 = True
                    End If

                    If ldlR.DiseaseFlags(11) = 1 Then
                        척수손상 = "1"
                        분자 = True
                    End If

                    ' Stays "0" unless ContinenceAidFlags(7) is 1. Such rows are still added, but
                    ' with an empty 분류 and without touching the high/low counters.
                    Dim 장기입원자 = "0"
                    If ldlR.ContinenceAidFlags(7) = 1 Then
                        ' From 2024, Etc12 is recomputed from prevMonthStart and the catheter
                        ' insert/remove dates instead of using the stored value. Both assignments
                        ' change ldlR itself, so the ldl column of the row carries the recomputed
                        ' values.
                        If Left(Ym, 4) >= "2024" Then
                            '의료최고도의 경우 EMR과 계산방식 상이+e3_g_1 (전월26일 ~ 해당월 ~25일 평가를 위한 전월25일까지 산정)
                            ldlR.prevMonthStart = prevCheckDateSeek(ldlR.Saup, ldlR.Chart, ldlR.Yuhyung, ldlR.Ibymd, ldlR.Startymd, ldlR.Fibymd)
                            ldlR.Etc12 = If(is14DayOver(ldlR.CatheterInsertDates, ldlR.CatheterRemoveDates, ldlR.Ibymd, ldlR.Ymd, ldlR.prevMonthStart), "1", "0")
                        End If
                        ' Before 2024 the ContinenceAidFlags(7) flag alone qualifies. From 2024
                        ' Etc12 must also trim to "1". The order matters: Etc12 must be recomputed
                        ' before this test.
                        If Left(Ym, 4) < "2024" OrElse Trim(ldlR.Etc12) = "1" Then
                            If 분자 Then
                                T_HCount += 1
                            Else
                                T_LCount += 1
                            End If
                            장기입원자 = "1"
                        End If
                    End If

                    ' Values must follow the column order set at 84–97. The first value is 장기입원자,
                    ' so the 분자 column means "counted as long-stay", not "has a risk flag".
                    result.Rows.Add(
                        장기입원자,
                        ldlR.Startymd,
                        ldlR.Chart,
                        ldlR.Suname,
                        ldlR.Ibymd,
                        ldlR.Byungsil,
                        If(장기입원자 = "1", If(분자, "고위험군", "저위험군"), ""),
                        변실금,
                        욕창3단계이상,
                        혼수또는전적인도움이상_전체,
                        사지마비,
                        하지마비,
                        척수손상,
                        ldlR)

                    i += 1
                    ' i counts only the records evaluated inside the year/Is의료최고도 test. When
                    ' records are skipped from 2024, the last value passed can stay below 100.
                    If clsCell Is Nothing = False Then clsCell.ProgressValue(i / CntT * 100)
                    If clsCell_H Is Nothing = False Then clsCell_H.ProgressValue(i / CntT * 100)
                    If clsCell_L Is Nothing = False Then clsCell_L.ProgressValue(i / CntT * 100)
                End If
            Next
        End If

        ' The denominator is every result row, including rows not marked 장기입원자. The numerators
        ' come from the counters at 81.
        If clsCell Is Nothing = False Then clsCell.ProgressEnd(T_HCount + T_LCount, result.Rows.Count)
        If clsCell_H Is Nothing = False Then clsCell_H.ProgressEnd(T_HCount, result.Rows.Count)
        If clsCell_L Is Nothing = False Then clsCell_L.ProgressEnd(T_LCount, result.Rows.Count)

        ' The result rows hold their own values and record objects, so the source table can be
        ' released once the loop ends.
        dt.Dispose()
        dt = Nothing

        Return result
    End Function

    ''' <summary>
    ''' Pairs each record started in Ym with a record of the same saup, chart and ibymd started in
    ''' the previous month. Both records must have ldl_h21_a = 1, and only the current one is
    ''' filtered on ldl_g4. The method computes the current BMI and the weight-loss rate. Only pairs
    ''' with a BMI value under 25 become rows, with 분자 "1" when the loss is 5% or more.
    ''' </summary>
    Friend Shared Function GetDataTable_체중감소(Ym As String, clsCell As iProgressCell) As DataTable
        Dim result As New DataTable

        ' Builds "yyyy-MM-01" from Ym. A malformed Ym such as "202413" fails IsDate, and the
        ' method returns an empty table that has no columns yet, because the columns are added
        ' afterwards.
        Dim pYM As String = Left(Ym, 4) & "-" & Mid(Ym, 5, 2) & "-01"
        If Not IsDate(pYM) Then Return result

        ' For example, "202401" → 2024-01-01 minus one month → "202312", so January pairs
        ' correctly across the year boundary.
        Dim prevYm As String = Format(CDate(pYM).AddMonths(-1), "yyyyMM")

        result.Columns.Add("분자", GetType(String))
        result.Columns.Add("차트번호", GetType(String))
        result.Columns.Add("수진자명", GetType(String))
        result.Columns.Add("입원일자", GetType(String))
        result.Columns.Add("병동", GetType(String))
        result.Columns.Add("작성일자", GetType(String))
        result.Columns.Add("이전작성일자", GetType(String))
        result.Columns.Add("체중측정일자", GetType(String))
        result.Columns.Add("이전체중측정일자", GetType(String))
        result.Columns.Add("시작일자", GetType(String))
        result.Columns.Add("이전시작일자", GetType(String))
        result.Columns.Add("체중", GetType(Single))
        result.Columns.Add("이전체중", GetType(Single))
        result.Columns.Add("체중감소율", GetType(Single))
        result.Columns.Add("BMI", GetType(String))
        result.Columns.Add("체중감소여부", GetType(Single))
        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))

        Dim sql = " SELECT now.*, " & Decryptsql("now.ldl_jumin", "ldljumin") & ", now.ldl_chart chart, now.ldl_suname suname, now.ldl_etc2 fymd, now.ldl_g4, now.ldl_ibymd, now.ldl_byungsil, now.ldl_yuhyung, now.ldl_jinchal, now.ldl_etc4, "
        sql &= "       now.ldl_ymd ymd_now, prev.ldl_ymd ymd_prev, "
        sql &= "       now.ldl_h21_b2 weightymd_now, prev.ldl_h21_b2 weightymd_prev, "
        sql &= "       now.ldl_startymd startymd_now, prev.ldl_startymd startymd_prev, "
        sql &= "       now.ldl_h21_b1 weight_now, prev.ldl_h21_b1 weight_prev, "
        sql &= "       now.ldl_h23_b1 height_now, prev.ldl_h23_b1 height_prev, "
        sql &= "       now.ldl_h22 "
        sql &= " FROM ltcdrglist now "
        '이전 전산ldl기록을 찾았지만 인접하지않아서, 현재 IB의 이전IB부터 검색 AND now.Ibymd >= prev.Ibymd
        sql &= " INNER JOIN ltcdrglist prev "
        sql &= " ON now.ldl_saup = prev.ldl_saup "
        sql &= " AND now.ldl_chart = prev.ldl_chart "
        sql &= " AND now.ldl_ymd <> prev.ldl_ymd "
        sql &= " AND now.ldl_ibymd = prev.ldl_ibymd "
        sql &= " WHERE now.ldl_yuhyung IN ('04', '05') "
        sql &= " AND prev.ldl_yuhyung IN ('04', '05') "
        sql &= " AND now.ldl_index = '0'"
        sql &= " AND prev.ldl_index = '0' "
        sql &= $" AND now.ldl_startymd LIKE '{Ym}%' "
        sql &= $" AND prev.ldl_startymd LIKE '{prevYm}%' "
        sql &= " AND now.ldl_dc <> '1' "
        sql &= " AND prev.ldl_dc <> '1' "
        sql &= " AND now.ldl_h21_a = 1 "
        sql &= " AND prev.ldl_h21_a = 1 "
        sql &= " AND now.ldl_g4 <> 1 "
        ' Grouping on the current record's key leaves one row per current admission, even if
        ' several previous-month records qualify.
        sql &= " GROUP BY now.ldl_saup, now.ldl_chart, now.ldl_yuhyung, now.ldl_ibymd "
        Dim dt = My_SELECT(myCon, sql, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            Dim c = 0
            Dim cntT = dt.Rows.Count

            For Each dr As DataRow In dt.Rows
                Dim chart = Trim(dr("chart") & "")
                Dim suname = Trim(dr("suname") & "")
                Dim startymd_now = Trim(dr("startymd_now") & "")
                Dim startymd_prev = Trim(dr("startymd_prev") & "")
                Dim ymd_now = Trim(dr("ymd_now") & "")
                Dim ymd_prev = Trim(dr("ymd_prev") & "")
                Dim weightymd_now = Trim(dr("weightymd_now") & "")
                Dim weightymd_prev = Trim(dr("weightymd_prev") & "")
                ' These casts need non-null numeric weight and height values. A DBNull here raises
                ' an exception and ends the whole method.
                Dim weight_now As Single = dr("weight_now")
                Dim weight_prev As Single = dr("weight_prev")
                Dim height_now As Single = dr("height_now")

                Dim ldlR = ldlReadFromRs(dr)

                Dim bmi As String = Nothing
                Dim h22 As String = ldlR.WeightLossCode.ToString
                Dim ibymd As String = ldlR.Ibymd
                Dim byungsil As String = ldlR.Byungsil

                ' BMI = kg / m². For example, 60 kg at 160 cm gives 60 / (1.6 × 1.6) = 23.44 after
                ' rounding to two places. With no usable height, bmi becomes a text message
                ' instead of a number.
                If height_now > 0 Then
                    bmi = RoundD(weight_now / (height_now / 100 * (height_now / 100)), 2, False, "")
                Else
                    bmi = "키 정보 없음"
                End If

                ' Val reads the leading number of bmi. The no-height text has no leading digits,
                ' so Val returns 0 and such rows always pass this < 25 filter.
                If Val(bmi) < 25 Then
                    ' Loss rate = (previous − current) / previous × 100. For example, 50 → 47 kg
                    ' gives 6, so 분자 is "1". The 체중감소율 column stores the rate negated, so that
                    ' loss shows as −6. A previous weight of 0 gives a Single infinity or NaN
                    ' rather than an exception.
                    Dim weightLossRate = (weight_prev - weight_now) / weight_prev * 100
                    Dim 분자 = If(weightLossRate >= 5, "1", "0")

                    result.Rows.Add(
                        분자,
                        chart,
                        suname,
                        ibymd, byungsil,
                        ymd_now, ymd_prev,
                        weightymd_now, weightymd_prev,
                        startymd_now, startymd_prev,
                        weight_now, weight_prev, weightLossRate * -1, bmi, h22,
                        ldlR
                    )
                End If

                ' c advances for every source row, including rows dropped by the BMI filter, so
                ' the bar reaches 100 while the table may hold fewer rows.
                If clsCell Is Nothing = False Then
                    c += 1
                    clsCell.ProgressValue(c / cntT * 100)
                End If
            Next
        End If

        ' The numerator is the number of rows with 분자 '1' and the denominator is the table's row
        ' count, so rows filtered out above are in neither.
        If clsCell Is Nothing = False Then clsCell.ProgressEnd(result.Select("분자 = '1'").Count, result.Rows.Count)

        dt.Dispose()
        dt = Nothing

        Return result
    End Function

    ''' <summary>
    ''' For Ym, takes records where at least one of ldl_d6–ldl_d9 is 3 or more. Each is paired with
    ''' a previous-month record that meets the same condition (TryGetPrevLdlR type "8"). Pairs whose
    ''' admissions are not linked are dropped. 분자 is "1" when the previous record had no pressure
    ''' ulcer and the current one has one.
    ''' </summary>
    Friend Shared Function GetDataTable_욕창발생(Ym As String, clsCell As iProgressCell) As DataTable
        Dim result As New DataTable

        Dim pYM As String = Left(Ym, 4) & "-" & Mid(Ym, 5, 2) & "-01"
        If Not IsDate(pYM) Then Return result

        Dim prevYm As String = Format(CDate(pYM).AddMonths(-1), "yyyyMM")

        result.Columns.Add("분자", GetType(String))
        result.Columns.Add("차트번호", GetType(String))
        result.Columns.Add("수진자명", GetType(String))
        result.Columns.Add("입원일자", GetType(String))
        result.Columns.Add("병동", GetType(String))
        result.Columns.Add("시작일자", GetType(String))
        result.Columns.Add("체위변경하기", GetType(String))
        result.Columns.Add("일어나앉기", GetType(String))
        result.Columns.Add("옮겨앉기", GetType(String))
        result.Columns.Add("방밖으로나오기", GetType(String))
        result.Columns.Add("욕창1단계", GetType(String))
        result.Columns.Add("욕창2단계", GetType(String))
        result.Columns.Add("욕창3단계", GetType(String))
        result.Columns.Add("욕창4단계", GetType(String))

        result.Columns.Add("이전시작일자", GetType(String))
        result.Columns.Add("이전체위변경하기", GetType(String))
        result.Columns.Add("이전일어나앉기", GetType(String))
        result.Columns.Add("이전옮겨앉기", GetType(String))
        result.Columns.Add("이전방밖으로나오기", GetType(String))
        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))

        Dim sql = " SELECT *, " & Decryptsql("ldl_jumin", "ldljumin") & ", ldl_saup, ldl_ymd, ldl_chart, ldl_suname, ldl_byungsil, ldl_yuhyung, ldl_jinchal, ldl_etc4, "
        sql &= "  ldl_ibymd, ldl_startymd, ldl_d6, ldl_d7, ldl_d8, ldl_d9, "
        sql &= "  ldl_i1_a1, ldl_i1_a2, ldl_i1_a3, ldl_i1_a4 "
        sql &= " FROM ltcdrglist "
        sql &= " WHERE ldl_yuhyung IN ('04', '05') "
        sql &= " AND ldl_index = '0' "
        sql &= $" AND ldl_startymd LIKE '{Ym}%' "
        sql &= " AND ldl_dc <> '1' "
        ' The same d6–d9 condition is applied to the previous record inside TryGetPrevLdlR, so
        ' both sides of a pair meet it.
        sql &= " AND (ldl_d6 >= 3 OR ldl_d7 >= 3 OR ldl_d8 >= 3 OR ldl_d9 >= 3) "
        sql &= " GROUP BY ldl_saup, ldl_chart, ldl_yuhyung, ldl_ibymd "
        Dim dt = My_SELECT(myCon, sql, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            Dim c = 0
            Dim cntT = dt.Rows.Count

            For Each dr As DataRow In dt.Rows
                Dim ldlR = ldlReadFromRs(dr)

                Dim p_ldlR As emrLtcDrgListRecord = Nothing

                ' A record with no qualifying previous-month record, or whose only match has the
                ' same ldl_ymd, is left out of the table and both counts. Its progress step is
                ' also skipped, because Continue For jumps past it.
                If TryGetPrevLdlR(ldlR, "8", Ym, p_ldlR) = False Then Continue For

                Dim isLinked As Boolean = True
                ' The two records can carry different admission dates only when TryGetPrevLdlR
                ' switched to an earlier admission. The link test then compares the current
                ' admission date with the previous admission's discharge date plus one day. For
                ' example, discharge 20240310 with current admission 20240311 counts as linked,
                ' but 20240312 does not.
                If ldlR.Ibymd <> p_ldlR.Ibymd Then
                    ' Format(Val(...), "0000-00-00") turns "20240310" into "2024-03-10". An empty
                    ' result from TeymdSeek becomes "0000-00-00", which fails IsDate, and isLinked
                    ' then stays True.
                    Dim prevTeymd As String = Format(Val(clsIt.TeymdSeek(ldlR.Chart, p_ldlR.Ibymd)), "0000-00-00")
                    If IsDate(prevTeymd) Then
                        If ldlR.Ibymd > Format(CDate(prevTeymd).AddDays(1), "yyyyMMdd") Then isLinked = False
                    End If
                End If

                If isLinked Then
                    Dim hasUlcer As Boolean
                    Dim prevHasUlcer As Boolean
                    Dim bunja As String
                    ' Compares yyyyMM strings, so "202407" and later take the first branch.
                    ' Skip(2) drops array elements 0 and 1. For example, counts {0,1,0,0,0} count
                    ' as an ulcer before 202407 but not after.
                    If Trim(Ym) >= "202407" Then
                        '2024.07월 9번지표 항목(I-1항목) d·e번 항목은 욕창소견(3, 4단계)을 제거하고 1~4단계만 적용
                        hasUlcer = ldlR.PressureUlcerCounts.Skip(2).Any(Function(x) x > 0)
                        prevHasUlcer = p_ldlR.PressureUlcerCounts.Skip(2).Any(Function(x) x > 0)
                    Else
                        hasUlcer = ldlR.PressureUlcerCounts.Any(Function(x) x > 0)
                        prevHasUlcer = p_ldlR.PressureUlcerCounts.Any(Function(x) x > 0)
                    End If
                    ' Only a change from no ulcer to an ulcer is counted. Rows where the previous
                    ' record already had an ulcer are kept with "0" and stay in the denominator.
                    bunja = If(prevHasUlcer = False AndAlso hasUlcer, "1", "0")

                    result.Rows.Add(
                        bunja,
                        ldlR.Chart, ldlR.Suname, ldlR.Ibymd, ldlR.Byungsil, ldlR.Startymd,
                        ldlR.ActivityScores(6), ldlR.ActivityScores(7), ldlR.ActivityScores(8), ldlR.ActivityScores(9),
                        ldlR.PressureUlcerCounts(1), ldlR.PressureUlcerCounts(2), ldlR.PressureUlcerCounts(3), ldlR.PressureUlcerCounts(4),
                        p_ldlR.Startymd,
                        p_ldlR.ActivityScores(6), p_ldlR.ActivityScores(7), p_ldlR.ActivityScores(8), p_ldlR.ActivityScores(9),
                        ldlR
                    )
                End If

                If clsCell Is Nothing = False Then
                    c += 1
                    clsCell.ProgressValue(c / cntT * 100)
                End If
            Next
        End If

        If clsCell Is Nothing = False Then clsCell.ProgressEnd(result.Select("분자 = '1'").Count, result.Rows.Count)

        dt.Dispose()
        dt = Nothing

        Return result
    End Function

    ''' <summary>
    ''' Loads the records that started in dte's month, one per admission key. From 2022 the select
    ''' list also names the I-5 columns.
    ''' </summary>
    Private Shared Function GetDataTable_욕창개선(dte As Date) As DataTable
        Dim sql = " SELECT *, " & Decryptsql("ldl_jumin", "ldljumin") & ", ldl_saup, ldl_ymd, ldl_chart, ldl_suname, ldl_ibymd, ldl_byungsil, ldl_yuhyung, ldl_jinchal, ldl_etc4, "
        sql &= "  ldl_startymd, ldl_i1_a1, ldl_i1_a2, ldl_i1_a3, ldl_i1_a4 "
        If dte.Year >= 2022 Then
            sql &= ", ldl_i5_a, ldl_i5_b, ldl_i5_c, ldl_i5_d "
        End If
        sql &= " FROM ltcdrglist "
        sql &= " WHERE ldl_yuhyung IN ('04', '05') "
        sql &= " AND ldl_index = '0' "
        sql &= $" AND ldl_startymd LIKE '{dte.ToString("yyyyMM")}%' "
        sql &= " AND ldl_dc <> '1' "
        sql &= " GROUP BY ldl_saup, ldl_chart, ldl_yuhyung, ldl_ibymd "

        Return My_SELECT(myCon, sql, WSREC.DBDir)
    End Function

    ''' <summary>
    ''' Pairs each record started in Ym with a previous-month record that had pressure ulcers
    ''' (TryGetPrevLdlR type "9"). It compares the highest stage index that has a positive count and
    ''' the total count. A pair that improved on one measure and worsened on the other is dropped.
    ''' Pairs with no change are kept with "0", and improved pairs get "1", subject to the
    ''' year-specific treatment check.
    ''' </summary>
    Friend Shared Function GetDataTable_욕창개선(Ym As String, clsCell As iProgressCell) As DataTable
        Dim result As New DataTable

        Dim pYM As String = Left(Ym, 4) & "-" & Mid(Ym, 5, 2) & "-01"
        If Not IsDate(pYM) Then Return result

        Dim prevYm As String = Format(CDate(pYM).AddMonths(-1), "yyyyMM")

        result.Columns.Add("분자", GetType(String))
        result.Columns.Add("차트번호", GetType(String))
        result.Columns.Add("수진자명", GetType(String))
        result.Columns.Add("입원일자", GetType(String))
        result.Columns.Add("병동", GetType(String))
        result.Columns.Add("시작일자", GetType(String))
        result.Columns.Add("욕창1단계", GetType(String))
        result.Columns.Add("욕창2단계", GetType(String))
        result.Columns.Add("욕창3단계", GetType(String))
        result.Columns.Add("욕창4단계", GetType(String))

        result.Columns.Add("이전시작일자", GetType(String))
        result.Columns.Add("이전욕창1단계", GetType(String))
        result.Columns.Add("이전욕창2단계", GetType(String))
        result.Columns.Add("이전욕창3단계", GetType(String))
        result.Columns.Add("이전욕창4단계", GetType(String))
        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))

        ' Calls the Date overload, which runs the month query and returns the raw rows.
        Dim dt = GetDataTable_욕창개선(CDate(pYM))

        If dt.Rows.Count > 0 Then
            Dim c = 0
            Dim cntT = dt.Rows.Count

            For Each dr As DataRow In dt.Rows
                Dim ldlR = ldlReadFromRs(dr)

                Dim p_ldlR As emrLtcDrgListRecord = Nothing

                If TryGetPrevLdlR(ldlR, "9", Ym, p_ldlR) = False Then Continue For

                Dim cLastIndex, pLastIndex As Integer
                Dim cSum, pSum As Integer

                ' From 2024 the sums skip array elements 0 and 1, but FindLastIndex still scans
                ' the whole array and returns −1 when every count is 0. For example, current
                ' {0,0,1,0,0} against previous {0,0,0,2,0} gives cSum 1 < pSum 2 and cLast 2 <
                ' pLast 3, so the pair is improved.
                If Left(Ym, 4) >= "2024" Then
                    cLastIndex = Array.FindLastIndex(ldlR.PressureUlcerCounts, Function(x) x > 0)
                    cSum = ldlR.PressureUlcerCounts.Skip(2).Sum()
                    pLastIndex = Array.FindLastIndex(p_ldlR.PressureUlcerCounts, Function(x) x > 0)
                    pSum = p_ldlR.PressureUlcerCounts.Skip(2).Sum()
                Else
                    cLastIndex = Array.FindLastIndex(ldlR.PressureUlcerCounts, Function(x) x > 0)
                    cSum = ldlR.PressureUlcerCounts.Sum()
                    pLastIndex = Array.FindLastIndex(p_ldlR.PressureUlcerCounts, Function(x) x > 0)
                    pSum = p_ldlR.PressureUlcerCounts.Sum()
                End If

                ' isUp and isDown are both true when the measures move in opposite directions, for
                ' example a higher total at a lower stage. The Not (isUp And isDown) test drops
                ' such pairs. When neither is true, the row is kept with 분자 "0".
                Dim isUp As Boolean = (cSum > pSum) Or (cLastIndex > pLastIndex)
                Dim isDown As Boolean = (cSum < pSum) Or (cLastIndex < pLastIndex)

                If Not (isUp And isDown) Then
                    Dim bunja = If(isUp = False AndAlso isDown, "1", "0")

                    ' The year is compared, not the month. Every 2021 Ym keeps the plain result,
                    ' and all of 2022–2023 also needs at least one SkinTreatmentFlags entry from 1
                    ' to 4 set to 1. From 2024 no branch runs, so the value from 505 is used.
                    If Left(Ym, 4) < "2022" Then
                        '2022.07월 적용부터 I-1(c)항목 추가
                        bunja = If(isUp = False AndAlso isDown, "1", "0")

                    ElseIf Left(Ym, 4) < "2024" Then
                        '2022.07-2024.06월까지 I-1항목 & I-5항목 포함
                        bunja = If(isUp = False AndAlso isDown AndAlso (ldlR.SkinTreatmentFlags(1) = 1 OrElse ldlR.SkinTreatmentFlags(2) = 1 OrElse ldlR.SkinTreatmentFlags(3) = 1 OrElse ldlR.SkinTreatmentFlags(4) = 1), "1", "0")

                    End If

                    result.Rows.Add(
                        bunja,
                        ldlR.Chart,
                        ldlR.Suname,
                        ldlR.Ibymd,
                        ldlR.Byungsil,
                        ldlR.Startymd,
                        ldlR.PressureUlcerCounts(1),
                        ldlR.PressureUlcerCounts(2),
                        ldlR.PressureUlcerCounts(3),
                        ldlR.PressureUlcerCounts(4),
                        p_ldlR.Startymd,
                        p_ldlR.PressureUlcerCounts(1),
                        p_ldlR.PressureUlcerCounts(2),
                        p_ldlR.PressureUlcerCounts(3),
                        p_ldlR.PressureUlcerCounts(4),
                        ldlR
                    )
                End If

                If clsCell Is Nothing = False Then
                    c += 1
                    clsCell.ProgressValue(c / cntT * 100)
                End If
            Next
        End If

        If clsCell Is Nothing = False Then clsCell.ProgressEnd(result.Select("분자 = '1'").Count, result.Rows.Count)

        dt.Dispose()
        dt = Nothing

        Return result
    End Function

    ''' <summary>
    ''' Pairs each record started in Ym with a previous-month record that had qualifying pain
    ''' (TryGetPrevLdlR type "10"). 분자 is "1" when the pain moved down without moving up on the
    ''' other measure. Every paired record is added, so the denominator is the number of pairs
    ''' found.
    ''' </summary>
    Friend Shared Function GetDataTable_통증개선(Ym As String, clsCell As iProgressCell) As DataTable
        Dim result As New DataTable

        Dim pYM As String = Left(Ym, 4) & "-" & Mid(Ym, 5, 2) & "-01"
        If Not IsDate(pYM) Then Return result

        Dim prevYm As String = Format(CDate(pYM).AddMonths(-1), "yyyyMM")

        result.Columns.Add("분자", GetType(String))
        result.Columns.Add("차트번호", GetType(String))
        result.Columns.Add("수진자명", GetType(String))
        result.Columns.Add("입원일자", GetType(String))
        result.Columns.Add("병동", GetType(String))
        result.Columns.Add("시작일자", GetType(String))
        result.Columns.Add("발생빈도", GetType(String))
        result.Columns.Add("VAS", GetType(Integer))
        result.Columns.Add("NRS", GetType(Integer))
        result.Columns.Add("FPS", GetType(Integer))
        result.Columns.Add("통증강도", GetType(String))
        result.Columns.Add("이전시작일자", GetType(String))
        result.Columns.Add("이전발생빈도", GetType(String))
        result.Columns.Add("이전VAS", GetType(Integer))
        result.Columns.Add("이전NRS", GetType(Integer))
        result.Columns.Add("이전FPS", GetType(Integer))
        result.Columns.Add("이전통증강도", GetType(String))
        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))

        Dim sql = " SELECT *, " & Decryptsql("ldl_jumin", "ldljumin") & ", ldl_saup, ldl_ymd, ldl_chart, ldl_suname, ldl_ibymd, ldl_byungsil, ldl_yuhyung, ldl_jinchal, ldl_etc4, "
        sql &= "  ldl_startymd, ldl_g2_a, ldl_g2_b1, ldl_g2_b2, ldl_g2_b3 "
        sql &= " FROM ltcdrglist"
        sql &= " WHERE ldl_yuhyung IN ('04', '05') "
        sql &= " AND ldl_index = '0' "
        sql &= $" AND ldl_startymd LIKE '{Ym}%' "
        sql &= " AND ldl_dc <> '1' "
        sql &= " GROUP BY ldl_saup, ldl_chart, ldl_yuhyung, ldl_ibymd "
        Dim dt = My_SELECT(myCon, sql, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            Dim c = 0
            Dim cntT = dt.Rows.Count

            For Each dr As DataRow In dt.Rows
                Dim ldlR = ldlReadFromRs(dr)

                Dim p_ldlR As emrLtcDrgListRecord = Nothing

                If TryGetPrevLdlR(ldlR, "10", Ym, p_ldlR) = False Then Continue For

                Dim 분자 = "0"
                ' Bindo or Gangdo must have gone down, and both mixed patterns are then excluded.
                ' For example, previous Bindo 3 and Gangdo 5: current 2 and 5 → "1", current 2 and
                ' 6 → "0", current 3 and 5 → "0".
                If (ldlR.Bindo < p_ldlR.Bindo Or ldlR.Gangdo < p_ldlR.Gangdo) Then
                    If Not ((ldlR.Bindo < p_ldlR.Bindo) And (ldlR.Gangdo > p_ldlR.Gangdo)) AndAlso
                    Not ((ldlR.Bindo > p_ldlR.Bindo) And (ldlR.Gangdo < p_ldlR.Gangdo)) Then
                        분자 = "1"
                    End If
                End If

                result.Rows.Add(
                    분자,
                    ldlR.Chart, ldlR.Suname,
                    ldlR.Ibymd, ldlR.Byungsil, ldlR.Startymd, ldlR.BindoText, ldlR.VasScore, ldlR.NrsScore, ldlR.Fps, ldlR.GangdoText,
                    p_ldlR.Startymd, p_ldlR.BindoText, p_ldlR.VasScore, p_ldlR.NrsScore, p_ldlR.Fps, p_ldlR.GangdoText,
                    ldlR
                )

                If clsCell Is Nothing = False Then
                    c += 1
                    clsCell.ProgressValue(c / cntT * 100)
                End If
            Next
        End If

        If clsCell Is Nothing = False Then clsCell.ProgressEnd(result.Select("분자 = '1'").Count, result.Rows.Count)

        dt.Dispose()
        dt = Nothing

        Return result
    End Function

    ''' <summary>
    ''' Finds the most recent earlier admission of chart whose discharge date is ibymd itself or the
    ''' day before it. That admission's date is returned only if its discharge fell in the month
    ''' Pym; otherwise ibymd comes back unchanged. For example, ibymd 20240305 with an admission
    ''' from 20231101 discharged 20240304 returns "20231101" for Pym "202403" and "20240305" for Pym
    ''' "202402".
    ''' </summary>
    Private Shared Function GetRecentIbwonYmd(chart As String, ibymd As String, Pym As String) As String
        Dim result As String

        Dim tIbymd As Date = getDate(ibymd, Nothing)
        ' One day before the admission date, so a discharge the day before a readmission also
        ' counts as back-to-back.
        tIbymd = tIbymd.AddDays(-1)
        Dim prevYmd As String = tIbymd.ToString("yyyyMMdd")

        Dim sql As String =
        $" 
SELECT it_ibymd, it_teymd FROM it 
WHERE it_chart = '{chart}' 
AND it_ibymd < '{ibymd}' 
AND it_teymd IN ( '{prevYmd}', '{ibymd}' ) 
ORDER BY it_ibymd DESC "

        ' ORDER BY it_ibymd DESC puts the latest qualifying earlier admission first, and only that
        ' row is read. No row means no back-to-back stay.
        Using rdr = MyReader(myCon, sql, WSREC.DBDir)
            If rdr.Read Then
                result = Trim(rdr!it_ibymd & "")
                Dim prevTeymd = Trim(rdr!it_teymd & "")

                If Trim(Pym) <> Left(prevTeymd, 6) Then
                    result = ibymd
                End If

            Else
                result = ibymd
            End If

        End Using

        Return result
    End Function

    ''' <summary>
    ''' Sets pldlR to the latest previous-month record for the same saup and chart with the extra
    ''' filter chosen by checkType. It returns True only when such a record exists and its ldl_ymd
    ''' differs from the current one. pldlR is Nothing when nothing matches. It is set but the
    ''' result is False when the match has the same ldl_ymd.
    ''' </summary>
    Private Shared Function TryGetPrevLdlR(ldlR As emrLtcDrgListRecord, checkType As String, ym As String, ByRef pldlR As emrLtcDrgListRecord) As Boolean
        '비교대상 ldlR과 다른 전InputMonth(Pym)의 ldlR을 찾아서 pldlR에 담아준다.

        Dim result As Boolean

        '20240118 feature Ibymd는 동일해야 한다. 다른 환자의 이전기록이 매핑되어서는 안된다.
        Dim ibymd As String = ldlR.Ibymd

        ' The string parts are converted to Integer, so an invalid ym throws here. The public
        ' callers validate Ym with IsDate before calling.
        Dim tYm As Date = New Date(Left(ym, 4), Mid(ym, 5, 2), 1)
        Dim prevYm As String = Format(tYm.AddMonths(-1), "yyyyMM")

        Dim cMonth As String = Left(ldlR.Ibymd, 6)

        pldlR = Nothing

        ' From 2023, when the current admission began in ym or the month before, the lookup uses
        ' the admission date found by GetRecentIbwonYmd. A previous-month record from a
        ' back-to-back earlier admission can then be paired. The parentheses matter, because VB's
        ' And binds tighter than Or.
        If (cMonth = ym Or cMonth = prevYm) And Left(ym, 4) >= "2023" Then
            ibymd = GetRecentIbwonYmd(ldlR.Chart, ldlR.Ibymd, prevYm)
        End If

        Dim sql = $"
SELECT *, {Decryptsql("ldl_jumin", "ldljumin")} FROM ltcdrglist 
WHERE ldl_index = '0' 
AND ldl_saup = '{ldlR.Saup}' 
AND ldl_chart = '{ldlR.Chart}' 
AND ldl_yuhyung IN ( '04', '05' ) 
AND ldl_startymd LIKE '{prevYm}%' 
AND ldl_ibymd = '{ibymd}'
AND ldl_dc <> '1'"

        ' Each checkType adds the condition the previous record must meet for one indicator. A
        ' type not listed adds no filter, so any previous-month record of the admission qualifies.
        Select Case Trim(checkType)
            Case "7"
                sql &= $"
AND ldl_h21_a = 1 
AND ldl_g4 <> 1 "

            Case "8"
                '욕창발생
                sql &= $" 
AND ( ldl_d6 >= 3 OR ldl_d7 >= 3 OR ldl_d8 >= 3 OR ldl_d9 >= 3 ) "

            Case "9"
                '욕창개선
                If Left(ym, 4) >= "2024" Then
                    sql &= $" 
AND ( ldl_i1_a2 > 0 OR ldl_i1_a3 > 0 OR ldl_i1_a4 > 0) "
                Else
                    sql &= $" 
AND ( ldl_i1_a1 > 0 OR ldl_i1_a2 > 0 OR ldl_i1_a3 > 0 OR ldl_i1_a4 > 0) "
                End If

            ' The previous record needs ldl_g2_a above 0, plus b1 or b2 at 4 or more, or b3 at 3
            ' or more.
            Case "10"
                '통증개선
                sql &= $" 
AND ( ldl_g2_a > 0 AND ( ldl_g2_b1 >= 4 OR ldl_g2_b2 >= 4 OR ldl_g2_b3 >= 3 )) "

            Case "11"
                'ADL개선
                If Left(ym, 4) >= "2024" Then
                    sql &= $"
AND NOT ( ldl_d1 <= 1 AND ldl_d2 <= 1 AND ldl_d3 <= 1 AND ldl_d4 <= 1 AND ldl_d5 <= 1 AND ldl_d6 <= 1 AND ldl_d7 <= 1 AND ldl_d8 <= 1 AND ldl_d9 <= 1 AND ldl_d10 <= 1) "
                Else
                    sql &= $"
AND NOT ( ldl_d1 = 0 AND ldl_d2 = 0 AND ldl_d3 = 0 AND ldl_d4 = 0 AND ldl_d5 = 0 AND ldl_d6 = 0 AND ldl_d7 = 0 AND ldl_d8 = 0 AND ldl_d9 = 0 AND ldl_d10 = 0) "
                End If
            Case "20"
                sql &= $" 
AND ( ldl_i1_a1 > 0 OR ldl_i1_a2 > 0 OR ldl_i1_a3 > 0 OR ldl_i1_a4 > 0) "
        End Select

        ' Sorting by start date descending makes row 0 the latest record in the previous month,
        ' and only that row is used.
        sql &= " 
ORDER BY ldl_startymd DESC "

        Using dt = My_SELECT(myCon, sql, WSREC.DBDir)
            If dt.Rows.Count > 0 Then
                pldlR = ldlReadFromRs(dt.Rows(0))

                ' A match with the same ldl_ymd as the current record is treated as the same
                ' record, so the pair is rejected.
                result = ldlR.Ymd <> pldlR.Ymd
            Else
                result = False
            End If
        End Using

        Return result
    End Function

    ''' <summary>
    ''' Pairs each record started in Ym with a previous-month record (TryGetPrevLdlR type "11") and
    ''' compares their GGetAdlSum totals. Pairs where both records are Is의료최고도 are skipped, and from
    ''' 2024 so are pairs where both are Is선택입원군. For example, previous 30 and current 28 gives "1"
    ''' from 2024. Previous 30 and current 29 gives "0" from 2024 but "1" before 2024.
    ''' </summary>
    Friend Shared Function GetDataTable_ADL개선(Ym As String, clsCell As iProgressCell) As DataTable
        Dim result As New DataTable

        Dim pYM As String = Left(Ym, 4) & "-" & Mid(Ym, 5, 2) & "-01"
        If Not IsDate(pYM) Then Return result

        Dim prevYm As String = Format(CDate(pYM).AddMonths(-1), "yyyyMM")

        result.Columns.Add("분자", GetType(String))
        result.Columns.Add("차트번호", GetType(String))
        result.Columns.Add("수진자명", GetType(String))
        result.Columns.Add("입원일자", GetType(String))
        result.Columns.Add("병동", GetType(String))
        result.Columns.Add("시작일자", GetType(String))
        result.Columns.Add("점수합계", GetType(Integer))
        result.Columns.Add("수가코드", GetType(String))
        result.Columns.Add("이전시작일자", GetType(String))
        result.Columns.Add("이전점수합계", GetType(Integer))
        result.Columns.Add("이전수가코드", GetType(String))
        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))

        Dim sql = $" 
SELECT *, {Decryptsql("ldl_jumin", "ldljumin")}, ldl_saup, ldl_chart, ldl_suname, ldl_ymd, ldl_ibymd, ldl_byungsil, ldl_yuhyung, ldl_jinchal, ldl_etc4, 
ldl_startymd, ldl_d1, ldl_d2, ldl_d3, ldl_d4, ldl_d5, ldl_d6, ldl_d7, ldl_d8, ldl_d9, ldl_d10, ldl_etc4
FROM ltcdrglist 
WHERE ldl_yuhyung IN ('04', '05') 
AND ldl_index = '0' 
AND ldl_startymd LIKE '{Ym}%'  
AND ldl_dc <> '1' 
GROUP BY ldl_saup, ldl_chart, ldl_yuhyung, ldl_ibymd "
        Dim dt = My_SELECT(myCon, sql, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            Dim c = 0
            Dim cntT = dt.Rows.Count

            For Each dr As DataRow In dt.Rows
                Dim ldlR = ldlReadFromRs(dr)
                ' Keeps the current record's Etc4 for the 수가코드 column next to the previous
                ' record's Etc4.
                Dim curEtc4 As String = ldlR.Etc4
                Dim pldlR As emrLtcDrgListRecord = Nothing

                If TryGetPrevLdlR(ldlR, "11", Ym, pldlR) = False Then Continue For

                If ldlR.Is의료최고도 AndAlso pldlR.Is의료최고도 Then
                    '의료최고도 제외
                    Continue For
                ElseIf Left(Ym, 4) >= "2024" AndAlso ldlR.Is선택입원군 AndAlso pldlR.Is선택입원군 Then
                    Continue For
                End If

                If ldlR.Ymd = pldlR.Ymd Then
                    '동일작성
                    Continue For
                End If

                Dim cSum As Integer = ldlR.GetAdlSum
                Dim pSum As Integer = pldlR.GetAdlSum

                Dim bunja As String

                If Left(Ym, 4) >= "2024" Then
                    ' From 2024 the total must drop by at least 2 points. Equal totals or any rise
                    ' give "0".
                    bunja = If(pSum - cSum >= 2, "1", "0")
                Else
                    ' Before 2024 a current total of 0 drops the pair entirely, so it is in
                    ' neither count. Any smaller total then counts.
                    If cSum = 0 Then Continue For
                    bunja = If(cSum < pSum, "1", "0")
                End If

                result.Rows.Add(
                    bunja,
                    ldlR.Chart,
                    ldlR.Suname,
                    ldlR.Ibymd,
                    ldlR.Byungsil,
                    ldlR.Startymd, cSum, curEtc4,
                    pldlR.Startymd, pSum, pldlR.Etc4, ldlR
                )

                If clsCell Is Nothing = False Then
                    c += 1
                    clsCell.ProgressValue(c / cntT * 100)
                End If
            Next
        End If

        If clsCell Is Nothing = False Then clsCell.ProgressEnd(result.Select("분자 = '1'").Count, result.Rows.Count)

        dt.Dispose()
        dt = Nothing

        Return result
    End Function

    ''' <summary>
    ''' Takes the month's records with ldl_e3_g = 1 and flags each from DiseaseFlags(3). No
    ''' previous-month pairing is done, so the denominator is every record in the month that has the
    ''' flag.
    ''' </summary>
    Friend Shared Function GetDataTable_유치도뇨관요로감염(Ym As String, clsCell As iProgressCell) As DataTable

        Dim result As New DataTable
        result.Columns.Add("분자", GetType(String))
        result.Columns.Add("시작일자", GetType(String))
        result.Columns.Add("차트번호", GetType(String))
        result.Columns.Add("수진자명", GetType(String))
        result.Columns.Add("입원일자", GetType(String))
        result.Columns.Add("병동", GetType(String))
        result.Columns.Add("요로감염", GetType(String))
        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))

        Dim sql = " SELECT *, " & Decryptsql("ldl_jumin", "ldljumin") & ", ldl_startymd, ldl_saup, ldl_chart, ldl_yuhyung, ldl_jinchal, ldl_suname, ldl_ibymd, ldl_byungsil, ldl_f1_c, ldl_etc4 FROM ltcdrglist "
        sql &= " WHERE ldl_index = '0' "
        sql &= " AND ldl_yuhyung IN ('04', '05') "
        sql &= $" AND ldl_startymd LIKE '{Ym}%' "
        sql &= " AND ldl_dc <> '1' "
        sql &= " AND ldl_e3_g = 1 "
        sql &= " GROUP BY ldl_saup, ldl_chart, ldl_yuhyung, ldl_ibymd "
        Dim dt = My_SELECT(myCon, sql, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            Dim c = 0
            Dim cntT = dt.Rows.Count

            For Each dr As DataRow In dt.Rows
                Dim ldlR = ldlReadFromRs(dr)
                ' The same value fills both the 분자 and the 요로감염 columns.
                Dim 요로감염 = If(ldlR.DiseaseFlags(3) = 1, "1", "0")

                result.Rows.Add(
                    요로감염,
                    ldlR.Startymd, ldlR.Chart, ldlR.Suname, ldlR.Ibymd, ldlR.Byungsil, 요로감염,
                    ldlR
                )

                If clsCell Is Nothing = False Then
                    c += 1
                    clsCell.ProgressValue(c / cntT * 100)
                End If
            Next
        End If

        If clsCell Is Nothing = False Then clsCell.ProgressEnd(result.Select("분자 = '1'").Count, result.Rows.Count)

        Return result
    End Function

    ''' <summary>
    ''' Adds to HD the days of earlier stays that chain back to the first admission date fYmd. Two
    ''' stays are linked when the gap between the earlier stay's end and the later stay's start is
    ''' 0–90 days. From how the tuple is used, Item1 is the earlier stay's start and Item2 its end.
    ''' For example, an earlier stay 20240101–20240131 followed by an admission on 20240215 gives a
    ''' gap of 15 and adds 31 days. The call then repeats from 20240101 until it reaches fYmd.
    ''' </summary>
    Private Shared Function TryGetHDFromPrevIb(chart As String, ibYmd As String, fYmd As String, ByRef HD As Integer) As Boolean

        Dim preIbwonInfo = ItRepository.GetPreIbwonInfo(chart, ibYmd, fYmd)
        ' GetHDFromYmd counts both ends, so subtracting 1 gives the plain gap: an end on 20240301
        ' and a start on 20240305 give 4. An unparsable end date gives 0 − 1 = −1, which fails the
        ' test below.
        Dim bIbMinusTeymd = GetHDFromYmd(preIbwonInfo.Item2, ibYmd) - 1

        If bIbMinusTeymd > -1 AndAlso bIbMinusTeymd <= 90 Then
            HD += GetHDFromYmd(preIbwonInfo.Item1, preIbwonInfo.Item2)
            If preIbwonInfo.Item1 <> fYmd Then
                ' The recursive call's Boolean result is ignored. Its only effect is the extra
                ' days added to HD, which is passed ByRef. The outer call returns True once the
                ' first link is found.
                TryGetHDFromPrevIb(chart, preIbwonInfo.Item1, fYmd, HD)
            End If
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Parses two yyyyMMdd strings. If either does not give a date, the default Date is left, the
    ''' test fails and the result is 0.
    ''' </summary>
    Private Shared Function GetHDFromYmd(startYmd As String, endYmd As String) As Integer
        Dim dte As Date = getDate(startYmd, Nothing)
        Dim dte2 As Date = getDate(endYmd, Nothing)

        If Not dte = Nothing AndAlso Not dte2 = Nothing Then
            Return GetHD(dte, dte2)
        End If

        Return 0
    End Function

    ''' <summary>
    ''' Inclusive day count: 20240101 to 20240131 is 30 + 1 = 31, and the same day is 1. An end
    ''' before the start gives 0 or a negative number.
    ''' </summary>
    Private Shared Function GetHD(startDate As Date, endDate As Date) As Integer

        If startDate = Nothing OrElse endDate = Nothing Then
            Return 0
        End If

        Return (endDate - startDate).Days + 1

    End Function

    ''' <summary>
    ''' For the half-year that contains eYm, lists each admission that overlaps it. Admissions with
    ''' any ltcdrglist record in the range whose etc4 begins with A1, A2 or A3 are left out. The
    ''' days are counted from ibymd to the discharge date, capped at the last day of eYm's month,
    ''' and the days of linked earlier stays are added. 분자 is "1" when the total reaches 181.
    ''' </summary>
    Friend Shared Function GetDataTable_장기입원(sYm As String, eYm As String, clsCell As iProgressCell) As DataTable
        Dim eYear As String = Left(eYm, 4)
        Dim eMonth As String = Mid(eYm, 5, 2)
        ' The number of days in eYm's month, for example "30" for 202406. It is stored as text and
        ' used to build the cap date below.
        Dim eDay As String = DateTime.DaysInMonth(Val(eYear), Val(eMonth))

        Dim result As New DataTable
        ' Item1 and Item2 are the yyyyMMdd start and end of the half-year that contains eYm.
        Dim ymdRange = GetYmdRangeByYm(eYm)

        result.Columns.Add("분자", GetType(String))
        result.Columns.Add("차트번호", GetType(String))
        result.Columns.Add("수진자명", GetType(String))
        result.Columns.Add("최초입원일자", GetType(String))
        result.Columns.Add("입원일자", GetType(String))
        result.Columns.Add("병동", GetType(String))
        result.Columns.Add("퇴원일자", GetType(String))
        result.Columns.Add("입원기간", GetType(String))
        result.Columns.Add("입원일수", GetType(Integer))
        result.Columns.Add("이전입원일수", GetType(Integer))
        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))

        '적용연월에 입원중이거나 입원했던 고유번호의 입원일자(it_ibymd) 검색
        '적용연월에 다른 Ib, 분류에서 입원했어도 당월에 입원했던 모든 Ib데이터 검색
        Dim sql As String =
        $" 
        SELECT it_chart, it_ibymd, it_suname, it_fymd, it_teymd, it_etc19, it_bscode 
        FROM it 
        LEFT JOIN ich ON it_chart = ch_chart AND it_ibymd = ch_ibymd AND ch_startymd <= '{ymdRange.Item2}' AND ( ch_endymd = '' OR ( ch_endymd <> '' AND ch_endymd >= '{ymdRange.Item1}' )) AND ch_jabo < '1' AND ch_yuhyung IN ( '04', '05' )
        WHERE it_ibymd <= '{ymdRange.Item2}'
        AND ( it_teymd = '' OR ( it_teymd <> '' AND it_teymd >= '{ymdRange.Item1}' ))
        GROUP BY it_chart, it_ibymd
        ORDER BY it_chart ASC, it_ibymd ASC "
        ' Rows come from it: admissions that began by the range end and are either still open
        ' (empty it_teymd) or were discharged on or after the range start. The ich conditions sit
        ' inside the LEFT JOIN, so they do not remove admissions.
        Dim dt As DataTable
        dt = My_SELECT(myCon, sql, WSREC.DBDir)

        dt = My_SELECT(myCon, sql, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            Dim c = 0
            Dim cntT = dt.Rows.Count

            For Each dr As DataRow In dt.Rows
                Dim lastLdlR As New emrLtcDrgListRecord
                Dim chart As String = Trim(dr("it_chart") & "")
                Dim suname = Trim(dr("it_suname") & "")
                Dim ibymd As String = Trim(dr("it_ibymd") & "")
                Dim bscode As String = Trim(dr("it_bscode") & "")
                Dim fymd As String = Trim(dr("it_fymd") & "")
                Dim teymd As String = Trim(dr("it_teymd") & "")

                Dim ibMDate As Date = getDate(ibymd, Nothing)
                Dim teMDate As Date = getDate(teymd, Nothing)
                Dim IbhdNow As Integer = 0

                ' ldrgCodeCheck is True when any record of this chart and admission started in the
                ' range with one of the listed etc4 prefixes. Such admissions add no row and no
                ' progress step.
                If ldrgCodeCheck(chart, ibymd, ymdRange.Item1, ymdRange.Item2, "( ldl_etc4 LIKE 'A1%' OR ldl_etc4 LIKE 'A2%' OR ldl_etc4 LIKE 'A3%' )") = False Then
                    '의료최고도 제외

                    lastLdlR.Chart = chart
                    lastLdlR.Suname = suname
                    lastLdlR.Ibymd = ibymd
                    lastLdlR.Byungsil = bscode

                    ' An open admission, or one discharged after eYm's month, is counted only up
                    ' to that month's last day. For example, eYm 202406 with no discharge ends on
                    ' 2024-06-30. The date strings are converted to Date implicitly.
                    If teMDate = Nothing Then teMDate = $"{eYear}-{eMonth}-{eDay}"
                    If teMDate > CDate($"{eYear}-{eMonth}-{eDay}") Then teMDate = $"{eYear}-{eMonth}-{eDay}"

                    IbhdNow = GetHD(ibMDate, teMDate)

                    Dim IbhdPrev As Integer = 0
                    ' When the admission is not the first one (ibymd ≠ fymd), earlier days are
                    ' added up through TryGetHDFromPrevIb. Otherwise it_etc19 is read with Val, so
                    ' an empty value counts as 0.
                    If ibymd <> fymd Then TryGetHDFromPrevIb(chart, ibymd, fymd, IbhdPrev) Else IbhdPrev = Val(dr("it_etc19") & "")

                    ' For example, 120 current days + 61 earlier days = 181 → "1", and a total of
                    ' 180 → "0".
                    Dim bunja As String = If(IbhdNow + IbhdPrev >= 181, "1", "0")

                    ' 입원기간 joins the two Date values with &, so their text follows the current
                    ' culture's date format.
                    result.Rows.Add(bunja, chart, suname, fymd, ibymd, bscode, teymd, ibMDate & "~" & teMDate, IbhdNow, IbhdPrev, lastLdlR)

                    If clsCell Is Nothing = False Then
                        c += 1
                        clsCell.ProgressValue(c / cntT * 100)
                    End If

                End If

            Next
        End If

        If clsCell Is Nothing = False Then clsCell.ProgressEnd(result.Select("분자 = '1'").Count, result.Rows.Count)

        Return result
    End Function

    ''' <summary>
    ''' For the half-year that contains eYm, takes each admission with an ich entry that overlaps
    ''' the range. It clips the stay to the range start and eYm's month end, and counts distinct
    ''' days with a durlist entry inside that span. ProgressEnd gets the total DUR days and total
    ''' stay days across all admissions, not patient counts.
    ''' </summary>
    Friend Shared Function GetDataTable_DUR점검(sYm As String, eYm As String, clsCell As iProgressCell) As DataTable
        Dim eYear As String = Left(eYm, 4)
        Dim eMonth As String = Mid(eYm, 5, 2)
        Dim eDay As String = DateTime.DaysInMonth(Val(eYear), Val(eMonth))

        Dim result As New DataTable
        Dim totalBoonmo As Integer = 0
        Dim totalBoonja As Integer = 0

        Dim ymd = GetYmdRangeByYm(eYm)

        result.Columns.Add("차트번호", GetType(String))
        result.Columns.Add("수진자명", GetType(String))
        result.Columns.Add("입원일자", GetType(String))
        result.Columns.Add("병동", GetType(String))
        result.Columns.Add("퇴원일자", GetType(String))
        result.Columns.Add("입원기간", GetType(String))
        result.Columns.Add("DUR점검일수", GetType(Integer))
        result.Columns.Add("입원일수", GetType(Integer))
        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))

        Dim sql As String =
        $" 
        SELECT ch_saup, it_chart, ch_yuhyung, it_ibymd, it_suname, it_bscode, it_teymd, ch_startymd, ch_endymd, it_jinchal FROM it
        INNER JOIN ich ON it_chart = ch_chart AND it_ibymd = ch_ibymd
        WHERE ch_startymd <= '{ymd.Item2}'
        AND (ch_endymd = '' OR ( ch_endymd <> '' AND ch_endymd >= '{ymd.Item1}' ))
        AND ch_jabo < '1'
        AND ch_yuhyung IN ( '04', '05' )
        AND ch_kwamok < '80'
        GROUP BY it_chart, it_ibymd
        ORDER BY it_chart ASC, it_ibymd ASC "

        Dim dt As DataTable
        dt = My_SELECT(myCon, sql, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            ' Reuses the outer sql variable. It returns the number of distinct dl_ymd values,
            ' because GROUP BY dl_ymd yields one row per day.
            Dim subGetHD = Function(Saup As String, Chart As String, Symd As String, Eymd As String) As Integer
                               sql = " SELECT 1 FROM durlist "
                               sql &= $" WHERE dl_saup = '{Saup}' "
                               sql &= $" AND dl_chart = '{Chart}' "
                               sql &= $" AND dl_ymd >= '{Symd}' "
                               sql &= $" AND dl_ymd <= '{Eymd}' "
                               sql &= " AND dl_weibgu = '1' "
                               sql &= " AND dl_dc <> '1' "
                               sql &= " GROUP BY dl_ymd "
                               Dim durTable = My_SELECT(myCon, sql, WSREC.DBDir)
                               Dim durDays As Integer = durTable.Rows.Count

                               durTable.Dispose()

                               Return durDays
                           End Function

            Dim c = 0
            Dim cntT = dt.Rows.Count
            Dim searchMonths = {CInt(Mid(sYm, 5, 2))} ' the half's first month (GetSearchMonths gives October on for all of 2020)

            For Each dr As DataRow In dt.Rows
                Dim lastLdlR As New emrLtcDrgListRecord

                Dim saup = Trim(dr("ch_saup") & "")
                Dim chart As String = Trim(dr("it_chart") & "")
                Dim suname = Trim(dr("it_suname") & "")
                Dim ibymd As String = Trim(dr("it_ibymd") & "")
                Dim bscode As String = Trim(dr("it_bscode") & "")
                Dim teymd As String = Trim(dr("it_teymd") & "")

                lastLdlR.Saup = saup
                lastLdlR.Chart = chart
                lastLdlR.Suname = suname
                lastLdlR.Ibymd = ibymd
                lastLdlR.Byungsil = bscode

                ' Format(Val(...), "0000-00-00") turns "20240315" into "2024-03-15". An empty
                ' teymd becomes "0000-00-00", which IsDate rejects.
                Dim fymd As String = Format(Val(ibymd), "0000-00-00")
                Dim eitymd As String = Format(Val(teymd), "0000-00-00")
                If IsDate(fymd) Then
                    ' A stay that began before 1 January of eYm's year is moved to the first day
                    ' of sYm. A stay that began earlier in the year than sYm's month is moved to
                    ' that month's day 1. For example, with sYm 202407 an admission on 20240210
                    ' starts the count on 2024-07-01.
                    If CDate(fymd) < CDate($"{eYear}-01-01") Then
                        '입원중인 경우
                        fymd = sFormat($"{sYm}01", "0000-00-00")
                    End If
                    If CDate(fymd).Month < searchMonths.Min Then
                        fymd = $"{CDate(fymd).Year}-{searchMonths.Min:00}-01"
                    End If

                    ' A missing or invalid discharge date, or one after eYm's month, becomes the
                    ' last day of eYm's month.
                    If Not IsDate(eitymd) Then eitymd = $"{eYear}-{eMonth}-{eDay}"

                    If IsDate(eitymd) Then
                        If CDate(eitymd) > CDate($"{eYear}-{eMonth}-{eDay}") Then eitymd = $"{eYear}-{eMonth}-{eDay}"
                        ' Inclusive day count: 2024-07-01 to 2024-12-31 is a 183-day TimeSpan, so
                        ' hdNow is 184.
                        Dim tspan = CDate(eitymd) - CDate(fymd)

                        '20241231 feature | 전산수정 dftHd만 중복제거 적용하여 DUR점검일수, 입원일수 표기
                        Dim saveFymd = Format(CDate(fymd), "yyyyMMdd")
                        Dim saveEymd = Format(CDate(eitymd), "yyyyMMdd")
                        Dim hdNow = tspan.Days + 1
                        ' The same clipped span bounds the DUR day count, so hdDft cannot exceed
                        ' hdNow when dl_ymd holds one yyyyMMdd value per day.
                        Dim hdDft = subGetHD(saup, chart, saveFymd, saveEymd)

                        result.Rows.Add(chart, suname, ibymd, bscode, teymd, $"{fymd}~{eitymd}",
                            hdDft,
                            hdNow, lastLdlR)
                        ' Both totals build up across admissions. A patient with two admissions
                        ' adds both stays.
                        totalBoonja += hdDft
                        totalBoonmo += hdNow

                    End If
                End If

                If clsCell Is Nothing = False Then
                    c += 1
                    clsCell.ProgressValue(c / cntT * 100)
                End If
            Next
        End If

        If clsCell Is Nothing = False Then clsCell.ProgressEnd(totalBoonja, totalBoonmo)

        Return result
    End Function

    ''' <summary>
    ''' Returns the lowest doctor_saup among doctors with doctor_kwamok below '80', compared as
    ''' text. It returns "" when there is none, and GetDataTable_Jinryo then returns an empty table.
    ''' </summary>
    Private Shared Function saupSeekFromDoctor() As String
        Dim sql As String
        Dim dt As DataTable

        sql = " SELECT doctor_saup FROM doctor
      WHERE doctor_kwamok < '80' 
      GROUP BY doctor_saup
      ORDER BY doctor_saup "
        dt = My_SELECT(myCon, sql, WSREC.DBDir)

        If dt.Rows.Count < 1 Then
            Return ""
        End If

        Return Trim(dt.Rows(0)("doctor_saup") & "")
    End Function

    ''' <summary>
    ''' Counts, per chart, the distinct jr_auto entries in the month's jr table that join to jy
    ''' lines meeting all the prescription filters. The table names are built as JinryoDir &amp;
    ''' saup &amp; ".jr"/".jy" &amp; Ym. Any exception, such as a month table that does not exist,
    ''' gives an empty table without columns.
    ''' </summary>
    Private Shared Function GetDataTable_Jinryo(Ym As String) As DataTable
        Dim result As New DataTable
        Dim saup As String = saupSeekFromDoctor()
        If Trim(saup) = "" Then Return result

        Dim sql As String

        Dim jrDbName As String = WSREC.JinryoDir & saup & ".jr" & Ym
        Dim jyDbName As String = WSREC.JinryoDir & saup & ".jy" & Ym

        Try
            sql = $" SELECT jr_saup, jr_chart, jr_suname, COUNT(DISTINCT jr_auto) AS jrcount FROM {jrDbName} 
        INNER JOIN {jyDbName} ON ( jy_jrauto = jr_auto AND jy_chart = jr_chart AND jy_ymd = jr_ymd  )
        LEFT JOIN ys s ON ( jy_yscode = s.ys_code )
        LEFT JOIN yj j ON ( jy_yscode = j.ys_code )
        WHERE jr_weibgu = '1'
        AND jr_dc <> '1'
        AND jy_dc <> '1'
        AND jy_yuhyung IN ( '04', '05' )
        AND j.ys_hcode IN ( '03', '04' )
        AND jy_gu NOT IN ( '8', 'M' )
        AND j.ys_yakgu > '2'
        AND jk_bogasan = '1' 
        AND NOT(j.ys_hcode = '03' AND j.ys_mcode IN ( '22', '30', '31', '35', '90', '99' ))
        AND NOT(j.ys_hcode = '04' AND j.ys_mcode IN ( '60', '90', '91', '99' ))
        AND NOT(jy_dpgubun IN ( '04', '05', '06' ))
        AND MID(s.ys_etc3, 17, 1) <> '1' 
        GROUP BY jr_chart "
            result = My_SELECT(myCon, sql, WSREC.DBDir)
            Return result

        Catch ex As Exception
            '해당 년월 jy테이블 없는 경우
            Return result
        End Try

    End Function

    ''' <summary>
    ''' Returns the number of durlist rows for the chart between Symd and Eymd, counting rows, not
    ''' distinct days. It returns 0 when there are none or the query throws.
    ''' </summary>
    Private Shared Function GetDataTable_Dur(Saup As String, Chart As String, Symd As String, Eymd As String) As Integer
        Dim result As New DataTable
        Dim sql As String

        Try
            sql = $" SELECT COUNT(*) AS durcount FROM durlist 
        WHERE dl_saup = '{Saup}'
        AND dl_chart = '{Chart}'
        AND dl_ymd >= '{Symd}'
        AND dl_ymd <= '{Eymd}'
        AND dl_yuhyung IN ( '04', '05' )
        AND dl_dc <> '1'
        GROUP BY dl_chart "
            result = My_SELECT(myCon, sql, WSREC.DBDir)

            If result.Rows.Count < 1 Then
                Return 0
            Else
                Return result.Rows(0)("durcount")
            End If

        Catch ex As Exception
            '해당 년월 dur테이블 없는 경우
            Return 0

        End Try

    End Function

    ''' <summary>
    ''' For the month Ym, lists each chart from GetDataTable_Jinryo with its treatment count and its
    ''' DUR row count. The numerator counts patients with at least one DUR row and the denominator
    ''' counts all listed patients.
    ''' </summary>
    Friend Shared Function GetDataTable_DUR점검2024(Ym As String, clsCell As iProgressCell) As DataTable
        Dim eYear As String = Left(Ym, 4)
        Dim eMonth As String = Mid(Ym, 5, 2)

        Dim result As New DataTable
        Dim totalBoonja As Integer = 0
        Dim totalBoonmo As Integer = 0

        Dim Symd As String = Ym & "01"
        Dim Eymd As String = Ym & NalsuGaesan2(Val(eYear), Val(eMonth))

        result.Columns.Add("차트번호", GetType(String))
        result.Columns.Add("수진자명", GetType(String))
        result.Columns.Add("진료건수", GetType(String))
        result.Columns.Add("DUR점검건수", GetType(Integer))
        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))

        Dim dt = GetDataTable_Jinryo(Ym)

        If dt.Rows.Count > 0 Then
            Dim c = 0
            Dim cntT = dt.Rows.Count

            For Each dr As DataRow In dt.Rows
                Dim ldlR As New emrLtcDrgListRecord

                ldlR.Saup = Trim(dr("jr_saup") & "")
                ldlR.Chart = Trim(dr("jr_chart") & "")
                ldlR.Suname = Trim(dr("jr_suname") & "")
                ' The COUNT value from the query is converted to Integer here.
                Dim jincahCount As Integer = dr("jrcount")

                Dim dtCount As Integer = GetDataTable_Dur(ldlR.Saup, ldlR.Chart, Symd, Eymd)

                result.Rows.Add(ldlR.Chart, ldlR.Suname, jincahCount, dtCount, ldlR)
                totalBoonja += If(dtCount > 0, 1, 0) '해당년월 lDUR점검대상 환자수
                totalBoonmo += 1 '해당년월 진료환자수

                If clsCell Is Nothing = False Then
                    c += 1
                    clsCell.ProgressValue(c / cntT * 100)
                End If
            Next
        End If

        If clsCell Is Nothing = False Then clsCell.ProgressEnd(totalBoonja, totalBoonmo)

        Return result
    End Function

    ''' <summary>
    ''' For the half-year that contains Ym, checks each admission with an ich entry that overlaps
    ''' it. 분자 is "1" when any code in ysCodeList was prescribed between the clipped start and end
    ''' dates, searched month by month. ysCodeList is ByRef and filled only when Nothing, so a
    ''' caller can keep the list and reuse it across calls.
    ''' </summary>
    Friend Shared Function GetDataTable_항정신성의약품처방환자비율(Ym As String, kind As SungbunOfMedicine, ByRef ysCodeList As List(Of String), clsCell As iProgressCell) As DataTable
        If ysCodeList Is Nothing Then ysCodeList = GetYsCodeList_Sungbun(kind)

        Dim ymdRange = GetYmdRangeByYm(Ym)

        Dim result As New DataTable
        result.Columns.Add("분자", GetType(String))
        result.Columns.Add("시작일자", GetType(String))
        result.Columns.Add("사업", GetType(String))
        result.Columns.Add("차트번호", GetType(String))
        result.Columns.Add("수진자명", GetType(String))
        result.Columns.Add("입원일자", GetType(String))
        result.Columns.Add("병동", GetType(String))
        result.Columns.Add("비고", GetType(String))
        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))

        Dim sql As String =
        $"
        SELECT ch_saup, it_chart, ch_yuhyung, it_ibymd, it_suname, it_bscode, it_teymd, ch_startymd, ch_endymd, it_jinchal FROM it
        INNER JOIN ich ON it_chart = ch_chart AND it_ibymd = ch_ibymd
        WHERE ch_startymd <= '{ymdRange.Item2}' 
        AND ( ch_endymd = '' OR ( ch_endymd <> '' AND ch_endymd >= '{ymdRange.Item1}' ))
        And ch_jabo < '1'
        AND ch_yuhyung IN ( '04', '05' )
        And ch_kwamok < '80'        
        GROUP BY it_chart, it_ibymd
        ORDER BY it_chart ASC, it_ibymd ASC "
        Dim dt As DataTable
        dt = My_SELECT(myCon, sql, WSREC.DBDir)

        Dim c = 0
        Dim cntT = dt.Rows.Count

        If dt.Rows.Count > 0 Then
            For Each dr As DataRow In dt.Rows
                Dim ldlR As New emrLtcDrgListRecord
                Dim saup = Trim(dr("ch_saup") & "")
                Dim ibymd As String = Trim(dr("it_ibymd") & "")
                ' Clips the search start to the range start; a yyyyMMdd text comparison orders
                ' dates correctly. For example, an admission on 20231215 with the range starting
                ' 20240101 is searched from 20240101. itIbymd keeps the real admission date for
                ' display.
                If Trim(ibymd) < Trim(ymdRange.Item1) Then
                    ibymd = ymdRange.Item1
                End If

                Dim chart As String = Trim(dr("it_chart") & "")
                Dim suname = Trim(dr("it_suname") & "")
                Dim yuhyung As String = Trim(dr("ch_yuhyung") & "")
                Dim itIbymd = Trim(dr("it_ibymd") & "")
                Dim byungsil As String = Trim(dr("it_bscode") & "")

                Dim teymd As String = Trim(dr("it_teymd") & "")
                ' An empty discharge date, or one after the range end, becomes the range end.
                If Trim(teymd) = "" OrElse Trim(teymd) > Trim(ymdRange.Item2) Then teymd = ymdRange.Item2

                Dim bigo As String = ""

                ldlR.Saup = saup
                ldlR.Chart = chart
                ldlR.Suname = suname
                ldlR.Yuhyung = yuhyung
                ldlR.Ibymd = itIbymd
                ldlR.Byungsil = byungsil
                ldlR.Startymd = Trim(dr("ch_startymd") & "")
                ldlR.Jinchal = bshJinchalSeek(myCon, ldlR.Chart, ldlR.Ibymd, ldlR.Startymd, ldlR.Byungsil)
                '20240609  bug | hotfix | KClistGaesantable() 에만 평가자료 Byungsil 중분류 보정 적용 

                Dim 분자 = If(Exists_성분처방s(saup, chart, yuhyung, ibymd, teymd, ysCodeList, bigo) = True, "1", "0")

                ' The 시작일자 column holds the clipped search start, not ch_startymd. The record's
                ' Startymd holds that value.
                result.Rows.Add(분자, ibymd, saup, chart, suname, itIbymd, byungsil, bigo, ldlR)

                If clsCell Is Nothing = False Then
                    c += 1
                    clsCell.ProgressValue(c / cntT * 100)
                End If
            Next
        End If


        dt.Dispose()

        If clsCell Is Nothing = False Then clsCell.ProgressEnd(result.Select("분자 = '1'").Count, result.Rows.Count)

        Return result
    End Function

    ''' <summary>
    ''' Takes the month's ltcdrglist records and gets each discharge date from it through a LEFT
    ''' JOIN. It checks only the jy table of month Ym, from the record's start date up to the
    ''' discharge date when there is one. ysCodeList follows the same ByRef fill-once rule as the
    ''' 항정신성 version.
    ''' </summary>
    Friend Shared Function GetDataTable_최면진정의약품처방환자비율(Ym As String, kind As SungbunOfMedicine, ByRef ysCodeList As List(Of String), clsCell As iProgressCell) As DataTable
        If ysCodeList Is Nothing Then ysCodeList = GetYsCodeList_Sungbun(kind)

        Dim result As New DataTable
        result.Columns.Add("분자", GetType(String))
        result.Columns.Add("시작일자", GetType(String))
        result.Columns.Add("사업", GetType(String))
        result.Columns.Add("차트번호", GetType(String))
        result.Columns.Add("수진자명", GetType(String))
        result.Columns.Add("입원일자", GetType(String))
        result.Columns.Add("병동", GetType(String))
        result.Columns.Add("비고", GetType(String))
        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))

        Dim sql As String = $"
        SELECT *, {Decryptsql("ldl_jumin", "ldljumin")}, ldl_saup, ldl_startymd, ldl_chart, ldl_yuhyung, ldl_jinchal, ldl_suname, ldl_ibymd, ldl_byungsil, ldl_etc4, it_teymd FROM ltcdrglist 
        LEFT JOIN it 
        ON ldl_chart = it_chart AND ldl_ibymd = it_ibymd 
        WHERE ldl_index = '0' 
        AND ldl_yuhyung IN ('04', '05') 
        AND ldl_dc <> '1' 
        AND ldl_startymd LIKE '{Ym}%'
        GROUP BY ldl_saup, ldl_chart, ldl_yuhyung, ldl_ibymd "
        Dim dt As DataTable
        dt = My_SELECT(myCon, sql, WSREC.DBDir)

        Dim c = 0
        Dim cntT = dt.Rows.Count

        If dt.Rows.Count > 0 Then
            For Each dr As DataRow In dt.Rows
                Dim ldlR As emrLtcDrgListRecord = ldlReadFromRs(dr)
                Dim saup As String = ldlR.Saup
                Dim startymd As String = ldlR.Startymd
                Dim chart As String = ldlR.Chart
                Dim suname As String = ldlR.Suname
                Dim yuhyung As String = ldlR.Yuhyung
                Dim ibymd As String = ldlR.Ibymd
                Dim byungsil As String = ldlR.Byungsil
                Dim teymd As String = Trim(dr("it_teymd") & "")
                Dim bigo As String = ""

                ' Unlike Exists_성분처방s, this looks in the single table "jy" & Ym, so only
                ' prescriptions in that month are found.
                Dim 분자 = If(Exists_성분처방(Ym, saup, chart, yuhyung, startymd, teymd, ysCodeList, bigo) = True, "1", "0")

                result.Rows.Add(분자, startymd, saup, chart, suname, ibymd, byungsil, bigo, ldlR)

                If clsCell Is Nothing = False Then
                    c += 1
                    clsCell.ProgressValue(c / cntT * 100)
                End If
            Next
        End If

        dt.Dispose()

        If clsCell Is Nothing = False Then clsCell.ProgressEnd(result.Select("분자 = '1'").Count, result.Rows.Count)

        Return result
    End Function

    ''' <summary>
    ''' Returns the yyyyMMdd bounds of ym's half-year, decided by a text comparison of the month:
    ''' "07"–"12" give the second half and anything lower gives the first. For example, 202403 →
    ''' ("20240101", "20240630").
    ''' </summary>
    Private Shared Function GetYmdRangeByYm(ym As String) As (String, String)
        '202007일경우 20200701-20201231

        Dim year = Left(ym, 4)
        Dim start As String
        Dim end_ As String
        If Mid(ym, 5, 2) >= "07" Then
            start = year & "0701"
            end_ = year & "1231"
        Else
            start = year & "0101"
            end_ = year & "0630"
        End If

        Return (start, end_)
    End Function

    ''' <summary>
    ''' Returns True when at least one ltcdrglist row of this chart and admission started between
    ''' Symd and Eymd inclusive and also meets subSql. subSql is pasted into the WHERE clause as raw
    ''' SQL, so it must be a complete condition.
    ''' </summary>
    Private Shared Function ldrgCodeCheck(Chart As String, Ibymd As String, Symd As String, Eymd As String, subSql As String) As Boolean
        Dim result As Boolean
        Dim subRs As DataTable
        Dim sql As String

        sql = " SELECT * FROM ltcdrglist "
        sql &= " WHERE ldl_chart = '" & Chart & "' "
        sql &= " AND ldl_ibymd = '" & Ibymd & "' "
        sql &= " AND ldl_startymd >= '" & Symd & "' "
        sql &= " AND ldl_startymd <= '" & Eymd & "' "

        sql &= $" AND {subSql} "

        subRs = My_SELECT(myCon, sql, WSREC.DBDir)

        If subRs.Rows.Count < 1 Then
            result = False
        Else
            result = True
        End If

        subRs.Dispose()

        Return result
    End Function

    ''' <summary>
    ''' For the half-year that contains Ym, takes discharges that the query keeps. Admissions with
    ''' an A1–A3 record in the range are left out. 분자 is "1" when reJung is "1" or "2", youngIn is
    ''' none of "1" to "4", and there is no readmission within 30 days. clsCell is passed ByRef, but
    ''' the method never reassigns it.
    ''' </summary>
    Friend Shared Function GetDataTable_지역사회복귀율(Ym As String, ByRef clsCell As iProgressCell) As DataTable
        Dim ymdRange = GetYmdRangeByYm(Ym)

        Dim result As New DataTable
        result.Columns.Add("분자", GetType(String))
        result.Columns.Add("차트번호", GetType(String))
        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))
        result.Columns.Add("퇴원일자", GetType(String))
        result.Columns.Add("퇴원후거주지", GetType(String))
        result.Columns.Add("퇴원후재입원여부", GetType(Boolean))
        result.Columns.Add("퇴원후사망여부", GetType(Boolean))
        result.Columns.Add("퇴원결과", GetType(String))

        Dim sql As String =
        $" 
        SELECT it_chart, it_ibymd, it_suname, it_teymd, it_etc3, it_etc15
        FROM it 
        LEFT JOIN ich ON it_chart = ch_chart AND it_ibymd = ch_ibymd AND ch_startymd <= '{ymdRange.Item2}' AND ( ch_endymd = '' OR ( ch_endymd <> '' AND ch_endymd >= '{ymdRange.Item1}' )) AND ch_jabo < '1' AND ch_yuhyung IN ( '04', '05' )
        WHERE it_gubun = '2'
        AND it_teymd >= '{ymdRange.Item1}'
        AND it_teymd <= '{ymdRange.Item2}'
        AND MID(it_etc3, 6, 1) <> '1' #퇴원후 30일(퇴원일포함)이내 사망한 환자
        AND it_etc11 <> '1' #유형변경퇴원 제외
        GROUP BY it_chart, it_ibymd
        ORDER BY it_chart ASC, it_ibymd ASC "
        Dim dt As DataTable
        dt = My_SELECT(myCon, sql, WSREC.DBDir)

        Dim c = 0
        Dim cntT = dt.Rows.Count

        If dt.Rows.Count > 0 Then
            For Each dr As DataRow In dt.Rows
                Dim chart = Trim(dr("it_chart") & "")
                Dim ibymd = Trim(dr("it_ibymd") & "")
                Dim suname = Trim(dr("it_suname") & "")

                Dim ldlR As New emrLtcDrgListRecord
                ldlR.Chart = chart
                ldlR.Ibymd = ibymd
                ldlR.Suname = suname

                If ldrgCodeCheck(ldlR.Chart, ldlR.Ibymd, ymdRange.Item1, ymdRange.Item2, "( ldl_etc4 LIKE 'A1%' OR ldl_etc4 LIKE 'A2%' OR ldl_etc4 LIKE 'A3%' )") = False Then
                    '의료최고도 제외

                    Dim teymd As String = Trim(dr("it_teymd") & "")
                    ' Mid returns the third character of it_etc3, or "" when the text is shorter.
                    ' In that case both reJung tests below fail.
                    Dim reJung = Mid(Trim(dr("it_etc3") & ""), 3, 1) ' 1 ~ 4
                    Dim youngIn As String = Trim(dr("it_etc15") & "") ' 1, 10

                    '1 | 가정
                    '2 | 종합병원
                    '3 | 요양병원
                    '4 | 기타 병원
                    Dim result1_Success As Boolean = Trim(youngIn) <> "1" AndAlso Trim(youngIn) <> "2" AndAlso Trim(youngIn) <> "3" AndAlso Trim(youngIn) <> "4"

                    Dim result2_Success_M As Boolean = reJung = "1" OrElse reJung = "2"
                    Dim result2_Success_S As Boolean = False
                    ' The readmission lookup runs only when reJung qualifies. Otherwise it stays
                    ' False, but 분자 is "0" anyway.
                    If result2_Success_M Then result2_Success_S = ReIbwonSeek(ldlR.Chart, teymd)

                    Dim result3 As Boolean = Mid(Trim(dr("it_etc3") & ""), 6, 1) = "1"
                    '30일 이내 사망
                    Dim bunja = If(result2_Success_M AndAlso result1_Success AndAlso result2_Success_S = False, "1", "0")

                    ' The 퇴원후거주지 column receives reJung and 퇴원결과 receives youngIn, in that column
                    ' order.
                    result.Rows.Add(
                    bunja,
                    ldlR.Chart,
                    ldlR,
                    teymd,
                    reJung,
                    result2_Success_S,
                    result3,
                    youngIn)

                    If clsCell Is Nothing = False Then
                        c += 1
                        clsCell.ProgressValue(c / cntT * 100)
                    End If
                End If
            Next
        End If

        dt.Dispose()

        If clsCell Is Nothing = False Then clsCell.ProgressEnd(result.Select("분자 = '1'").Count, result.Rows.Count)

        Return result
    End Function

    ''' <summary>
    ''' True when the chart has an admission starting on or after Teymd and before Teymd + 30 days.
    ''' For example, Teymd 20240110 gives the window 20240110 ≤ it_ibymd &lt; 20240209, which
    ''' includes an admission on the discharge day itself. The early return of "0" converts to
    ''' False.
    ''' </summary>
    Private Shared Function ReIbwonSeek(Chart As String, Teymd As String) As Boolean
        Dim dte As Date = getDate(Teymd, Nothing)
        If dte = Nothing Then Return "0"

        Dim symd As String = Teymd
        Dim eymd As String = $"{dte.AddDays(30):yyyyMMdd}"

        Dim sql As String =
        $"
SELECT it_ibymd FROM it 
WHERE it_chart = '{Chart}' 
AND it_ibymd >= '{symd}' 
AND it_ibymd < '{eymd}' "

        Dim dt As DataTable = My_SELECT(myCon, sql, WSREC.DBDir)

        Return dt.Rows.Count > 0
    End Function

    ''' <summary>
    ''' Chooses a list of four-character ingredient prefixes by kind and returns every ys_code whose
    ''' ys_sungbun starts with one of them. Each call queries ys again. It returns an empty list
    ''' when nothing matches.
    ''' </summary>
    Friend Shared Function GetYsCodeList_Sungbun(kind As SungbunOfMedicine) As List(Of String)
        Dim result As New List(Of String)

        Dim 성분 As String()
        Select Case kind
            Case SungbunOfMedicine.최면진정의약품
                성분 = {"1055", "1185", "1308", "1312", "2558", "1357", "1364", "1373", "1429", "1492", "6804", "1561", "2634", "A069", "1565", "1606", "1618", "1855", "1952", "1953", "2106", "2117", "2118", "2514", "2515", "2516", "2570", "2660", "2661", "2670", "2671", "2685", "2688", "2808", "3749", "3862", "3863", "2376", "3135", "3942", "4822", "2435", "2505", "2507"}

            Case Else
                성분 = {"4200", "4515", "5113", "1319", "1375", "1679", "1680", "1833", "2040", "5032", "5864", "2114", "2124", "3786", "2242", "2334", "2566", "4649", "5702", "2508"}

        End Select

        Dim sql As String = $"
SELECT ys_code FROM ys 
WHERE LEFT(ys_sungbun, 4) IN ('{Join(성분, "','")}')"
        Dim dt As DataTable
        dt = My_SELECT(myCon, sql, WSREC.DBDir)
        If dt.Rows.Count > 0 Then
            For Each dr As DataRow In dt.Rows
                result.Add(dr!ys_code)
            Next
        End If

        dt.Dispose()

        Return result
    End Function

    ''' <summary>
    ''' Builds a UNION ALL of one sub-select per month from Symd's yyyyMM through Eymd's. Months
    ''' whose jy table is missing from dbName are skipped. Each sub-select is limited to that
    ''' month's part of the span. For example, 20240115–20240310 uses jy202401, jy202402 and
    ''' jy202403. The result is "" when none of the tables exist.
    ''' </summary>
    Private Shared Function jyUnion성분처방(dbName As String, Saup As String, Chart As String, Yuhyung As String, Symd As String, Eymd As String, ysCodeList As List(Of String)) As String
        Dim jyName As String
        Dim sql As String

        Dim useYms As String = Left(Symd, 6) '시작년월계산
        Dim tYear As Integer = Val(Left(useYms, 4))
        Dim tMonth As Integer = Val(Mid(useYms, 5, 2))

        Dim resultSql As String = ""
        Dim tmpSymd As String = ""
        Dim tmpEymd As String = ""

        Do While Trim(useYms) <= Left(Eymd, 6) 'tmpYm 비교하면, 종료년월을 찾지 못해서 무한루프 가능성 존재.
            jyName = "jy" & useYms

            If TableExist(myCon, "jinryo", dbName, jyName, False) Then
                ' The tmpSymd and tmpEymd values left by this call are the jy_ymd bounds of the
                ' sub-select built next.
                clsCalcModule.monthTermSeek(useYms, Symd, Eymd, tmpSymd, tmpEymd)
                sql = $" 
             ( SELECT jy_yscode, jy_myung FROM {jyName}
             WHERE jy_saup = '{Saup}'
             AND jy_weibgu = '1' 
             AND jy_chart = '{Chart}'
             AND jy_yuhyung = '{Yuhyung}'
             AND jy_ymd >= '{tmpSymd}'
             AND jy_ymd <= '{tmpEymd}'             
             AND jy_yscode IN ('{Join(ysCodeList.ToArray, "','")}')
             AND jy_gu <> '8'
             AND jy_dc <> '1' 
             GROUP BY jy_yscode, jy_myung ) "

                ' The first existing month starts the statement and later ones are appended with
                ' UNION ALL. Each part groups its own code/name pairs, so a drug prescribed in two
                ' months appears twice.
                resultSql = If(Trim(resultSql) = "", sql, resultSql & vbCrLf & " UNION ALL " & vbCrLf & sql)
            End If

            ' Advances the month and wraps December into January of the next year. For example,
            ' 202412 → 202501, which keeps the fixed-width yyyyMM text comparison in the loop
            ' condition valid.
            tMonth += 1
            If tMonth > 12 Then
                tMonth = 1
                tYear += 1
            End If

            useYms = Format(tYear, "0000") & Format(tMonth, "00")
        Loop

        Return resultSql
    End Function

    ''' <summary>
    ''' Runs the monthly union against the saup's treatment database. It returns False without a
    ''' query when no month table exists. On a match, bigo is set to one "code   name" line per
    ''' result row, joined by CRLF. Otherwise bigo keeps the caller's value.
    ''' </summary>
    Private Shared Function Exists_성분처방s(Saup As String, Chart As String, Yuhyung As String, Startymd As String, Teymd As String, ysCodeList As List(Of String), ByRef bigo As String) As Boolean
        '기존 josik조건 추가
        Dim dbName = WSREC.JinryoDir & Saup
        Dim sql As String = jyUnion성분처방(dbName, Saup, Chart, Yuhyung, Startymd, Teymd, ysCodeList)
        If sql = "" Then Return False

        Dim dt = My_SELECT(myCon, sql, dbName)
        Dim result As Boolean = dt.Rows.Count > 0

        If result Then
            Dim bigoList As New List(Of String)
            For Each dr As DataRow In dt.Rows
                Dim yscode = Trim(dr("jy_yscode") & "")
                Dim myung = Trim(dr("jy_myung") & "")
                bigoList.Add(yscode & Space(3) & myung)
            Next
            bigo = Join(bigoList.ToArray, vbCrLf)
        End If

        dt.Dispose()

        Return result
    End Function

    ''' <summary>
    ''' Checks only the table "jy" &amp; ym in the saup's treatment database. It returns False at
    ''' once when that table is missing. bigo is filled the same way as in Exists_성분처방s.
    ''' </summary>
    Private Shared Function Exists_성분처방(ym As String, saup As String, chart As String, yuhyung As String, startYmd As String, teYmd As String, ysCodeList As List(Of String), ByRef bigo As String) As Boolean
        Dim result As Boolean

        Dim jyName As String = "jy" & ym
        Dim dbName = WSREC.JinryoDir & saup

        If TableExists(dbName, jyName) = False Then
            Return False
        End If

        Dim sql As String

        sql = $"
SELECT jy_yscode, jy_myung FROM {jyName}
WHERE jy_saup = '{saup}'
AND jy_chart = '{chart}'
AND jy_yuhyung = '{yuhyung}'
AND jy_ymd >= '{startYmd}'
AND jy_weibgu = '1' 
AND jy_yscode IN ('{Join(ysCodeList.ToArray, "','")}')
AND jy_dc <> '1' 
AND jy_gu <> '8' "

        ' When teYmd is Nothing or blank, VB treats the comparison as equal to "", so no upper
        ' date bound is added and the search runs to the end of the month table.
        If teYmd?.Trim <> "" Then sql &= $"
AND jy_ymd <= '{teYmd}'"

        sql &= "
GROUP BY jy_yscode, jy_myung "
        Dim dt = My_SELECT(myCon, sql, dbName)

        result = dt.Rows.Count > 0

        If result Then
            Dim bigoList As New List(Of String)
            For Each dr As DataRow In dt.Rows
                Dim yscode = Trim(dr("jy_yscode") & "")
                Dim myung = Trim(dr("jy_myung") & "")
                bigoList.Add(yscode & Space(3) & myung)
            Next
            bigo = Join(bigoList.ToArray, vbCrLf)
        End If

        dt.Dispose()

        Return result
    End Function

    ''' <summary>
    ''' Same month query as the 욕창개선 Date overload, except that the I-5 columns are always named.
    ''' </summary>
    Private Shared Function GetDataTable_욕창처치(dte As Date) As DataTable
        Dim sql = " SELECT *, " & Decryptsql("ldl_jumin", "ldljumin") & ", ldl_saup, ldl_ymd, ldl_chart, ldl_suname, ldl_ibymd, ldl_byungsil, ldl_yuhyung, ldl_jinchal, ldl_etc4, "
        sql &= "  ldl_startymd, ldl_i1_a1, ldl_i1_a2, ldl_i1_a3, ldl_i1_a4 "
        sql &= ", ldl_i5_a, ldl_i5_b, ldl_i5_c, ldl_i5_d "
        sql &= " FROM ltcdrglist "
        sql &= " WHERE ldl_yuhyung IN ('04', '05') "
        sql &= " AND ldl_index = '0' "
        sql &= $" AND ldl_startymd LIKE '{dte.ToString("yyyyMM")}%' "
        sql &= " AND ldl_dc <> '1' "
        sql &= " GROUP BY ldl_saup, ldl_chart, ldl_yuhyung, ldl_ibymd "

        Return My_SELECT(myCon, sql, WSREC.DBDir)
    End Function

    ''' <summary>
    ''' Pairs each record started in Ym with a previous-month record that had any pressure ulcer
    ''' count (TryGetPrevLdlR type "20"). 분자 is "1" when the current record has the required
    ''' treatment flags set. The flags required depend on whether the current record has counts at
    ''' index 2, 3 or 4.
    ''' </summary>
    Friend Shared Function GetDataTable_욕창처치(Ym As String, clsCell As iProgressCell) As DataTable
        Dim result As New DataTable

        Dim pYM As String = Left(Ym, 4) & "-" & Mid(Ym, 5, 2) & "-01"
        If Not IsDate(pYM) Then Return result

        Dim prevYm As String = Format(CDate(pYM).AddMonths(-1), "yyyyMM")

        result.Columns.Add("분자", GetType(String))
        result.Columns.Add("차트번호", GetType(String))
        result.Columns.Add("수진자명", GetType(String))
        result.Columns.Add("입원일자", GetType(String))
        result.Columns.Add("병동", GetType(String))
        result.Columns.Add("시작일자", GetType(String))
        result.Columns.Add("욕창1단계", GetType(String))
        result.Columns.Add("욕창2단계", GetType(String))
        result.Columns.Add("욕창3단계", GetType(String))
        result.Columns.Add("욕창4단계", GetType(String))

        result.Columns.Add("이전시작일자", GetType(String))
        result.Columns.Add("이전욕창1단계", GetType(String))
        result.Columns.Add("이전욕창2단계", GetType(String))
        result.Columns.Add("이전욕창3단계", GetType(String))
        result.Columns.Add("이전욕창4단계", GetType(String))

        result.Columns.Add("ldl", GetType(emrLtcDrgListRecord))

        Dim dt = GetDataTable_욕창처치(CDate(pYM))

        If dt.Rows.Count > 0 Then
            Dim c = 0
            Dim cntT = dt.Rows.Count

            For Each dr As DataRow In dt.Rows
                Dim ldlR = ldlReadFromRs(dr)

                Dim p_ldlR As emrLtcDrgListRecord = Nothing

                If TryGetPrevLdlR(ldlR, "20", Ym, p_ldlR) = False Then Continue For

                Dim 분자 As Boolean
                ' The If(...) is True only when the counts at index 2, 3 and 4 are all below 1.
                ' Then SkinTreatmentFlags 1–3 must all be 1. Otherwise flag 4 must also be 1. For
                ' example, counts {_,1,0,0,0} need three flags and {_,0,0,1,0} need four.
                If If(ldlR.PressureUlcerCounts(2) >= 1 OrElse ldlR.PressureUlcerCounts(3) >= 1, False, ldlR.PressureUlcerCounts(4) < 1) Then
                    분자 = ldlR.SkinTreatmentFlags(1) = 1 AndAlso ldlR.SkinTreatmentFlags(2) = 1 AndAlso ldlR.SkinTreatmentFlags(3) = 1
                Else
                    분자 = ldlR.SkinTreatmentFlags(1) = 1 AndAlso ldlR.SkinTreatmentFlags(2) = 1 AndAlso ldlR.SkinTreatmentFlags(3) = 1 AndAlso ldlR.SkinTreatmentFlags(4) = 1
                End If

                Dim bunja = If(분자, "1", "0")

                result.Rows.Add(
                        bunja,
                        ldlR.Chart,
                        ldlR.Suname,
                        ldlR.Ibymd,
                        ldlR.Byungsil,
                        ldlR.Startymd,
                        ldlR.PressureUlcerCounts(1),
                        ldlR.PressureUlcerCounts(2),
                        ldlR.PressureUlcerCounts(3),
                        ldlR.PressureUlcerCounts(4),
                        p_ldlR.Startymd,
                        p_ldlR.PressureUlcerCounts(1),
                        p_ldlR.PressureUlcerCounts(2),
                        p_ldlR.PressureUlcerCounts(3),
                        p_ldlR.PressureUlcerCounts(4),
                        ldlR
                    )

                If clsCell Is Nothing = False Then
                    c += 1
                    clsCell.ProgressValue(c / cntT * 100)
                End If
            Next
        End If

        If clsCell Is Nothing = False Then clsCell.ProgressEnd(result.Select("분자 = '1'").Count, result.Rows.Count)

        dt.Dispose()
        dt = Nothing

        Return result
    End Function

    ''' <summary>
    ''' Closes and disposes any open form named frmLtcEvaluationIndicators, found by name in
    ''' Application.OpenForms, so at most one such form stays open. It then shows a new one
    ''' non-modally for year and indicator.
    ''' </summary>
    Public Sub EvaluationIndicatorLoad(year As Integer, indicator As String)
        Dim formName As String = "frmLtcEvaluationIndicators"
        Dim fm As Form
        Dim frm As Form

        fm = Application.OpenForms(formName)

        If fm Is Nothing = False Then
            fm.Close()
            fm.Dispose()
        End If

        frm = New frmLtcEvaluationIndicators(year, indicator)
        frm.Show()
    End Sub

End Class
End Namespace
