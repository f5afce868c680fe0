Imports cspModCommon
Namespace dalnoRen
Partial Public Class user평가표정보조회
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Lists MMSE, CDR or GDS scores for the chart by joining two sources with UNION ALL: dementia
    ''' result periods that overlap the range, and fixed-form scores dated inside it. Rows with the
    ''' same score and date are then merged into one grid row. Returns False when neither source has
    ''' a row.
    ''' </summary>
    Private Function mmseList(ltcGubun As String,
                              Symd As String, Eymd As String) As Boolean
        Dim sSql As String
        Dim dt As DataTable

        ' Grid row index. It advances once per score/date group, not once per database row.
        Dim ct As Integer = 0

        With sprInfo.ActiveSheet
            .RowCount = 0
        End With

        sSql = ""
        Select Case ltcGubun
            Case "MMSE"
                sSql = " SELECT drl_mmse score, drl_symd ymd, '' time, drl_eymd eymd, '' gubun" &
                       " FROM dementiaresultlist"
                sSql = sSql & " WHERE drl_mmse <> '' "
            Case "CDR"
                sSql = " SELECT drl_cdr score, drl_symd ymd, '' time, drl_eymd eymd, '' gubun " &
                       " FROM dementiaresultlist"
                sSql = sSql & " WHERE drl_cdr <> '' "
            Case "GDS"
                sSql = " SELECT drl_gds score, drl_symd ymd, '' time, drl_eymd eymd, '' gubun " &
                       " FROM dementiaresultlist"
                sSql = sSql & " WHERE drl_gds <> '' "
        End Select

        ' The dementia rows are selected by overlap, not containment. A result running 20240101 to
        ' 20240331 passes for a query of 20240201 to 20240229, because its start is on or before
        ' Eymd and its end is on or after Symd.
        sSql = sSql & " AND drl_chart = '" & ADKey.Chart & "' "
        sSql = sSql & " AND drl_symd <= '" & Eymd & "' "
        sSql = sSql & " AND drl_eymd >= '" & Symd & "' "
        sSql = sSql & " AND drl_dc <> '1' "
        ' The second SELECT must keep the same column order as the first: score, ymd, time, eymd,
        ' gubun. It supplies a time and the 공통서식 label but leaves eymd blank.
        sSql = sSql & " UNION ALL "
        sSql = sSql & " SELECT ff_score, ff_ymd ymd,ff_time time, '' eymd, '공통서식' gubun FROM fixedform "
        ' Fixed-form scores of '' or '0' are left out, so a zero score never shows from this
        ' source.
        sSql = sSql & " WHERE ff_score NOT IN ('', '0') "
        sSql = sSql & " AND ff_chart = '" & ADKey.Chart & "' "
        sSql = sSql & " AND ff_ymd >= '" & Symd & "' "
        sSql = sSql & " AND ff_ymd <= '" & Eymd & "' "
        sSql = sSql & " AND ff_dc <> '1' "
        ' Each kind selects its own ff_gubun value, matching the score column chosen in the first
        ' Select Case.
        Select Case ltcGubun
            Case "MMSE"
                sSql = sSql & " AND ff_gubun = 'D1' "
            Case "CDR"
                sSql = sSql & " AND ff_gubun = 'F1' "
            Case "GDS"
                sSql = sSql & " AND ff_gubun = 'E1' "
        End Select

        dt = modCommon.My_SELECT(modCommon.myCon, sSql, WSREC.DBDir)

        ' The grid was already cleared above, so a False return leaves it empty.
        If dt.Rows.Count = 0 Then
            dt.Dispose()
            dt = Nothing
            Return False
        End If

        With sprInfo.ActiveSheet

            Dim lst As New List(Of Dementa)
            For Each r As DataRow In dt.Rows
                lst.Add(New Dementa(r))
            Next

            ' Group By keeps groups in the order of their first element, so the sort runs first to
            ' put the newest date and time on top. A dementia result and a fixed form that both
            ' record 24 on 20240105 become one group.
            Dim res = From s In lst
                Order By s.ymd Descending, s.time Descending
                Group s By s.score, s.ymd Into Group

            ' Counting the query runs it, and sizes the sheet to exactly one row per group.
            .RowCount = res.Count

            For Each ds In res
                Dim groupRows = ds.Group.ToList
                ' Within a merged group, each of these values comes from whichever member has it.
                ' Gubun and time come from the fixed-form row, and eYmd comes from the dementia
                ' row. If no member has a value, ?. yields Nothing.
                Dim gubun As String = groupRows.Find(Function(x) x.gubun <> "")?.gubun
                Dim s_time As String = groupRows.Find(Function(x) x.time <> "")?.time
                Dim e_ymd As String = groupRows.Find(Function(x) x.eYmd <> "")?.eYmd

                .Cells(ct, .Columns("측정일자").Index).Tag = ds.ymd
                .Cells(ct, .Columns("결과").Index).Value = ds.score

                .Cells(ct, .Columns("구분").Index).Value = gubun

                ' Only a six-digit HHMMSS time is shown, cut to hours and minutes: "143015" gives
                ' 1430, shown as "14:30". Other time text leaves the cell blank.
                If IsNumeric(s_time) And Len(s_time) = 6 Then
                    .Cells(ct, .Columns("시간").Index).Value = Format(Val(Strings.Left(s_time, 4)), "00:00")
                End If
                .Cells(ct, .Columns("측정일자").Index).Value = Set_Date(ds.ymd)
                .Cells(ct, .Columns("종료일자").Index).Value = Set_Date(e_ymd)

                ct += 1
            Next

        End With
        dt.Dispose()
        dt = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Lists lab results for the prescriptions found. It reads the chart's prescription rows for
    ''' the listed codes from the history table. For each row it looks up the order in that month's
    ''' ch table and then the result in the la table. A row is written only when chReadFromCode
    ''' finds a value.
    ''' </summary>
    Private Function HbA1cList(Symd As String, Eymd As String) As Boolean
        Dim i As Long
        Dim ddR As ddRecord
        Dim sSql As String
        Dim hisTbl As String, chTbl As String, laTbl As String
        Dim lcBalYmd As String
        Dim lcResult As String, lcNormal As String, ckYmd As String, lcAcYmd As String, lcChYmd As String
        Dim dt As DataTable

        sSql = ""
        hisTbl = ""
        chTbl = ""
        laTbl = ""
        lcResult = ""
        lcNormal = ""
        lcBalYmd = ""
        ckYmd = ""
        lcAcYmd = ""
        lcChYmd = ""

        sprInfo.ActiveSheet.RowCount = 0

        ' The history table name is resolved per chart, so the query's FROM clause is built at run
        ' time.
        hisTbl = HistoryTableNameSeek(ADKey.Chart, False)

        sSql = " SELECT DISTINCT dd_saup, dd_weibgu, dd_chart, dd_yuhyung, dd_jinchal, dd_ymd, dd_code " &
               " FROM " & hisTbl & ", yj "
        sSql = sSql & " WHERE dd_code = ys_code "
        sSql = sSql & " AND dd_saup = '" & ADKey.Saup & "' "
        sSql = sSql & " AND dd_weibgu = '1' "
        sSql = sSql & " AND dd_chart = '" & ADKey.Chart & "' "
        sSql = sSql & " AND dd_ymd >= '" & Symd & "' "
        sSql = sSql & " AND dd_ymd <= '" & Eymd & "' "
        sSql = sSql & " AND dd_gubun = 'B' "
        sSql = sSql & " AND jk_ycode IN ( 'C3825', 'D3061', 'D3062', 'D3063', 'D3064010', 'D3064020', 'D3065' ) "
        ' Ascending date order keeps rows of one month together, so the monthly table names change
        ' only when the month changes.
        sSql = sSql & " ORDER BY dd_ymd ASC, dd_code ASC "

        dt = modCommon.My_SELECT(modCommon.myCon, sSql, WSREC.DBDir)

        If dt.Rows.Count = 0 Then
            dt.Dispose()
            dt = Nothing
            HbA1cList = False
            Exit Function
        End If

        With sprInfo.ActiveSheet

            For Each r As DataRow In dt.Rows
                ' Keeps the form responsive, since each row triggers further queries.
                Call Application.DoEvents()

                ddR = Nothing
                ddR.Saup = Trim(r("dd_saup") & "")
                ddR.Weibgu = Trim(r("dd_weibgu") & "")
                ddR.Chart = Trim(r("dd_chart") & "")
                ddR.Yuhyung = Trim(r("dd_yuhyung") & "")
                ddR.Jinchal = Trim(r("dd_jinchal") & "")
                ddR.Ymd = Trim(r("dd_ymd") & "")
                ddR.ysCode = Trim(r("dd_code") & "")

                ' Monthly tables are named from the yyyyMM prefix: 20240315 uses ch202403 and
                ' la202403. ckYmd makes TableExist run once per month rather than once per row.
                If Trim(ckYmd) <> Strings.Left(ddR.Ymd, 6) Then
                    chTbl = "ch" & Strings.Left(ddR.Ymd, 6)
                    TableExist(myCon, "support", WSREC.DBDir, chTbl, True)

                    laTbl = "la" & Strings.Left(ddR.Ymd, 6)
                    TableExist(myCon, "support", WSREC.DBDir, laTbl, True)

                    ckYmd = Strings.Left(ddR.Ymd, 6)
                End If

                ' These are reset for every row because laReadFromCode leaves its outputs
                ' untouched when it finds nothing. Without the reset, dates from the previous row
                ' would carry over.
                lcResult = ""
                lcNormal = ""
                lcAcYmd = ""
                lcBalYmd = ""

                ' The arguments bind by position. lcAcYmd receives la_opdate and feeds 측정일자, while
                ' lcBalYmd receives la_acdate and feeds 채혈일자.
                If chReadFromCode(ddR, chTbl, laTbl,
                                  lcResult, lcNormal, lcAcYmd, lcBalYmd) Then

                    ' The sheet grows in blocks of 100 rows. The unused rows are trimmed after the
                    ' loop.
                    If .RowCount <= i Then .RowCount += 100

                    ' The prescription date is shown only on the first row of each date, but the
                    ' raw date is kept in Tag on every row.
                    If Trim(lcChYmd) <> Trim(ddR.Ymd) Then
                        .Cells(i, .Columns("처방일자").Index).Value = Set_Date(ddR.Ymd)
                        lcChYmd = Trim(ddR.Ymd)
                    End If

                    .Cells(i, .Columns("처방일자").Index).Tag = ddR.Ymd
                    .Cells(i, .Columns("채혈일자").Index).Value = Set_Date(lcBalYmd)
                    .Cells(i, .Columns("채혈일자").Index).Tag = lcBalYmd

                    .Cells(i, .Columns("측정일자").Index).Value = Set_Date(lcAcYmd)
                    .Cells(i, .Columns("측정일자").Index).Tag = lcAcYmd

                    .Cells(i, .Columns("코드").Index).Value = ddR.ysCode
                    .Cells(i, .Columns("결과").Index).Value = lcResult
                    .Cells(i, .Columns("정상범위").Index).Value = lcNormal
                    ' The end date is three months after the prescription date: 20240115 gives
                    ' 2024-04-15.
                    .Cells(i, .Columns("종료일자").Index).Value = getDate(ddR.Ymd, Date.MinValue).AddMonths(3).ToString("yyyy-MM-dd")

                    i += 1

                End If

            Next

            ' Cuts the sheet back to the last row holding data, which removes the spare rows added
            ' in blocks of 100.
            .RowCount = .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1

        End With

        dt.Dispose()
        dt = Nothing

        HbA1cList = True

    End Function

    ''' <summary>
    ''' Finds the order row for one prescription, matching every key of ddR with ch_gubun '03'. Its
    ''' three auto keys are used to fetch the lab result. If the lab has no value, the order's own
    ''' value and normal range are used instead, and the date outputs stay blank. Returns True only
    ''' when some value was found.
    ''' </summary>
    Private Function chReadFromCode(ddR As ddRecord, chTbl As String, laTbl As String,
                                    ByRef Values As String,
                                    ByRef Jungsang As String,
                                    ByRef Finishymd As String, ByRef Acymd As String) As Boolean
        Dim dt As DataTable
        Dim sSql As String
        Dim chKey As Double, gdKey As Double, jyKey As Double

        sSql = " SELECT ch_auto, ch_gdauto, ch_jyauto, ch_values, ch_jungsang FROM " & chTbl & " "
        sSql = sSql & " WHERE ch_saup = '" & ddR.Saup & "' "
        sSql = sSql & " AND ch_weibgu = '" & ddR.Weibgu & "' "
        sSql = sSql & " AND ch_chart = '" & ddR.Chart & "' "
        sSql = sSql & " AND ch_yuhyung = '" & ddR.Yuhyung & "' "
        sSql = sSql & " AND ch_jinchal = '" & ddR.Jinchal & "' "
        sSql = sSql & " AND ch_ymd = '" & ddR.Ymd & "' "
        sSql = sSql & " AND ch_gubun = '03' "
        sSql = sSql & " AND ch_yscode = '" & ddR.ysCode & "' "
        sSql = sSql & " AND ch_dc <> '1' "

        dt = modCommon.My_SELECT(modCommon.myCon, sSql, WSREC.DBDir)

        If dt.Rows.Count = 0 Then
            dt = Nothing
            chReadFromCode = False
            Exit Function
        End If

        ' Only the first matching order row is used.
        chKey = CDbl(dt.Rows(0)("ch_auto"))
        gdKey = CDbl(dt.Rows(0)("ch_gdauto"))
        jyKey = CDbl(dt.Rows(0)("ch_jyauto"))

        Call laReadFromCode(laTbl, chKey, gdKey, jyKey, ddR.ysCode,
                            Values, Jungsang,
                        Finishymd, Acymd)
        ' The fallback is decided on Values alone, since the caller ignores laReadFromCode's
        ' return value.
        If Trim(Values) = "" Then
            Values = Trim(dt.Rows(0)("ch_values") & "")
            Jungsang = Trim(dt.Rows(0)("ch_jungsang") & "")
        End If

        dt.Dispose()
        dt = Nothing

        chReadFromCode = If(Trim(Values) = "", False, True)

    End Function

    ''' <summary>
    ''' Reads the first non-empty, non-cancelled lab result tied to the given order keys and code.
    ''' It fills the value, the normal range and two dates. The dates are cut to their first eight
    ''' characters, so yyyyMMdd text followed by a time keeps only the date.
    ''' </summary>
    Private Function laReadFromCode(laTbl As String, chAuto As Double, gdAuto As Double, jyAuto As Double, ysCode As String,
                                    ByRef Values As String,
                                    ByRef Jungsang As String,
                                    ByRef Finishymd As String, ByRef Acymd As String) As Boolean
        Dim sSql As String
        Dim dt As DataTable

        sSql = " SELECT la_values, la_jungsang, la_finishymd, la_acdate, la_opdate FROM " & laTbl & " "
        ' The keys are numbers, so they go into the SQL unquoted.
        sSql = sSql & " WHERE la_chauto = " & chAuto & " "
        sSql = sSql & " AND la_gdauto = " & gdAuto & " "
        sSql = sSql & " AND la_jyauto = " & jyAuto & " "
        sSql = sSql & " AND la_yscode = '" & ysCode & "' "
        sSql = sSql & " AND la_values <> '' "
        sSql = sSql & " AND la_dc <> '1' "

        dt = modCommon.My_SELECT(modCommon.myCon, sSql, WSREC.DBDir)

        ' On no match, every ByRef output keeps its incoming value.
        If dt.Rows.Count = 0 Then
            laReadFromCode = False
            Exit Function
        End If

        Values = Trim(dt.Rows(0)("la_values") & "")
        Jungsang = Trim(dt.Rows(0)("la_jungsang") & "")
        Finishymd = Strings.Left(Trim(dt.Rows(0)("la_opdate") & ""), 8)
        Acymd = Strings.Left(Trim(dt.Rows(0)("la_acdate") & ""), 8)

        dt.Dispose()
        dt = Nothing

        laReadFromCode = True

    End Function

    ''' <summary>
    ''' Lists pain or fall forms. The kind is the first two characters of ltcGubun, so 낙상30일이내 and
    ''' 낙상31-180일 both run the fall branch. Pain forms are filtered and sorted by ff_ymd, and falls
    ''' by their occurrence date ff_balymd.
    ''' </summary>
    Private Function FixedFormList(ltcGubun As String,
                                   Symd As String, Eymd As String) As Boolean
        Dim i As Integer
        Dim kind As String
        Dim sSql As String
        Dim dt As DataTable

        kind = Strings.Left(ltcGubun, 2)

        With sprInfo.ActiveSheet
            .RowCount = 0
            ' The label for the first pain scale is VAS unless baselist holds a name for it.
            Dim 통증머리 As String = "VAS"
            If kind = "통증" Then
                sSql = " SELECT bl_myung FROM baselist "
                sSql = sSql & " WHERE bl_gubun = 'CF' "
                sSql = sSql & " AND bl_code = 'C1' "

                dt = modCommon.My_SELECT(modCommon.myCon, sSql, WSREC.DBDir)
                If dt.Rows.Count > 0 Then
                    통증머리 = Trim(CStr(dt.Rows(0)("bl_myung")))
                End If
                dt.Dispose()
                dt = Nothing
            End If

            ' The fall sheet relabels the date column as the occurrence date.
            .ColumnHeader.Cells(0, .Columns("작성일자").Index).Value =
                If(kind = "낙상", "발생일자", "작성일자")

            ' painfps is '1' only for a C1 form at stage 2 with ff_painfps set. It decides below
            ' whether an FPS score is halved.
            sSql = "
            SELECT ff_ymd, ff_gubun, ff_sebugubun, ff_score, ff_time, ff_balymd, ff_baltime,
                   CASE WHEN ff_gubun = 'C1' 
                             AND ff_sebugubun = '2' 
                             AND ff_painfps = '1'
                   THEN '1'
                   ELSE '0'
                   END painfps
            FROM fixedform "
            sSql = sSql & " WHERE ff_chart = '" & ADKey.Chart & "' "
            sSql = sSql & " AND ff_dc <> '1' "
            Select Case kind
                Case "통증"
                    sSql = sSql & " AND ff_ymd >= '" & Symd & "' "
                    sSql = sSql & " AND ff_ymd <= '" & Eymd & "' "
                    sSql = sSql & " AND ff_gubun = 'C1' "
                    sSql = sSql & " AND ff_score NOT IN ('', '0')"
                    sSql = sSql & " AND ff_field1 = '1' "
                    sSql = sSql & " ORDER BY ff_ymd DESC, ff_time "
                Case "낙상"
                    sSql = sSql & " AND ff_balymd >= '" & Symd & "' "
                    sSql = sSql & " AND ff_balymd <= '" & Eymd & "' "
                    sSql = sSql & " AND ff_gubun IN ('A2') "
                    sSql = sSql & " ORDER BY ff_balymd DESC, ff_baltime "
            End Select

            dt = modCommon.My_SELECT(modCommon.myCon, sSql, WSREC.DBDir)

            If dt.Rows.Count = 0 Then
                dt.Dispose()
                Return False
            End If

            .RowCount = dt.Rows.Count

            ' Starts at -1 because i is incremented before each row is written.
            i = -1
            For Each r As DataRow In dt.Rows
                Dim s_ymd As String = Nothing, s_time As String = Nothing

                Dim 통증부위 As String = Trim(r("ff_gubun") & "")
                Dim fps단계 As String = Trim(r("ff_sebugubun") & "")
                Dim 평가구분 As String = ""
                Dim 점수 As Integer = Val(r("ff_score") & "")
                Dim painfps As String = CStr(r("painfps"))

                i += 1

                Select Case kind
                    Case "통증"

                        s_ymd = Trim(r("ff_ymd") & "")
                        s_time = Trim(r("ff_time") & "")

                        ' For an FPS score without the painfps flag, the score is halved with
                        ' integer division, so 7 becomes 3.
                        Select Case fps단계
                            Case "1"
                                평가구분 = UCase(통증머리)
                            Case "2"
                                평가구분 = "FPS"
                                If painfps = "1" Then
                                Else
                                    점수 = 점수 \ 2
                                End If
                            Case "3"
                                평가구분 = "FLACC"
                        End Select

                    Case "낙상"

                        s_ymd = Trim(r("ff_balymd") & "")
                        s_time = Trim(r("ff_baltime") & "")

                        평가구분 = "낙상발생보고서"
                End Select

                ' Val drops any non-digit suffix before formatting: 20240105 shows as 2024-01-05.
                .Cells(i, .Columns("작성일자").Index).Value = Format(Val(s_ymd), "0000-00-00")
                If IsNumeric(s_time) And Len(s_time) = 6 Then
                    .Cells(i, .Columns("시간").Index).Value = Format(Val(Strings.Left(s_time, 4)), "00:00")
                End If
                .Cells(i, .Columns("평가구분").Index).Value = 평가구분

                ' Scores are written only for pain. FPS scores get the 단계 suffix, for example
                ' "3단계".
                If ltcGubun = "통증" Then
                    .Cells(i, .Columns("점수").Index).Value = 점수.ToString & If(평가구분 = "FPS", "단계", "")
                End If

            Next r

        End With

        dt.Dispose()
        dt = Nothing

        Return True

    End Function

End Class
End Namespace
