' Checks a long-term-care assessment record against a set of consistency rules and shows the
' result on a spreadsheet form. BaseSetting stores the record in DrgListRecord and calls
' AnalysisCheck. AnalysisCheck loads the excluded codes from the baselist table, adds a key to
' DicCode for each rule that fails, looks up the records from one and six months earlier, and sets
' CanSave. Only when AnalysisCheck returns True does sprDisplay run: it resets the tagged cells
' through Clear, writes the record's values and shows one section per key in DicCode.
' AnalysisCheck must run before sprDisplay, because the display reads DicCode, PrevMonthRecord and
' SixMonthsAgoRecord, which AnalysisCheck fills.
Option Explicit On

Imports cspModCommon
Imports MySql.Data.MySqlClient

Namespace dalnoRen
Partial Public Class frmAnalysisProgram
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays False until AnalysisCheck runs, which sets it on every path. It becomes False only
    ''' when a flagged value is 필수, and True otherwise, including when nothing is flagged or the
    ''' user declines the prompt.
    ''' </summary>
    Friend CanSave As Boolean = False
    ''' <summary>
    ''' Builds the designer controls, then hides the first sheet's row and column headers and locks
    ''' the grid.
    ''' </summary>
    Public Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

        With Spread.Sheets(0)
            .ColumnHeader.Visible = False
            .RowHeader.Visible = False

            ' Columns(0, ColumnCount - 1) spans all columns, so no cell can be edited from the
            ' grid; Clear later relocks two cells separately.
            .Columns(0, .ColumnCount - 1).Locked = True
        End With
    End Sub

    ''' <summary>
    ''' Returns True only when AnalysisCheck flagged at least one rule and the user chose to review
    ''' it; only then is the grid filled. A False result with CanSave True means either nothing was
    ''' flagged or the user declined.
    ''' </summary>
    Friend Function BaseSetting(ByRef tldlR As Structures.emrLtcDrgListRecord) As Boolean
        DrgListRecord = tldlR

        If AnalysisCheck Then
            sprDisplay()

            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Reads every bl_code of the LTC group from baselist; each code in the list switches off the
    ''' matching rule in AnalysisCheck. No rows gives an empty list, so every rule stays active.
    ''' </summary>
    Private Function GetList_ExceptCode() As List(Of String)
        Dim rtList As New List(Of String)
        Dim SQL As String = " SELECT bl_code FROM baselist "
        SQL &= " WHERE bl_gubun = 'LTC' "
        Dim dt As DataTable = modCommon.My_SELECT(modCommon.myCon, SQL, modCommon.WSREC.DBDir)
        If dt.Rows.Count > 0 Then
            For Each rowx As DataRow In dt.Rows
                rtList.Add(rowx("bl_code"))
            Next
        End If

        dt.Dispose()
        dt = Nothing

        Return rtList
    End Function

    ''' <summary>
    ''' Runs each rule against DrgListRecord and adds a key to DicCode for each failure, always with
    ''' the value 선택. Dictionary.Add throws on a key already present, so each key must be added at
    ''' most once per call. The K1 keys sit in exclusive version branches, and the second M_H22_0001
    ''' check tests DicCode first. Returns True when something was flagged and the user agreed to
    ''' review it, and False when nothing was flagged or the user answered No.
    ''' </summary>
    Friend Function AnalysisCheck() As Boolean

        ' Fetched once per call, so a change to baselist takes effect on the next analysis.
        Dim ExceptList As List(Of String) = GetList_ExceptCode()
        ' Replaced on each call, so keys from an earlier record never carry over or collide with
        ' this run's Add calls.
        DicCode = New Dictionary(Of String, String)
        ' C5_0001 needs a frequency of at least 1 in BehaviorSymptomFrequencies(14) together with
        ' adlCheck returning False.
        If Val(DrgListRecord.BehaviorSymptomFrequencies(14)) >= 1 Then
            If adlCheck(DrgListRecord.ActivityScores, 4, True) = False Then
                If ExceptList.Contains("C5_0001") = False Then
                    DicCode.Add("C5_0001", "선택")
                End If
            End If
        End If
        '보완관계 추가
        If DrgListRecord.ActivityCode = 1 Then
            ' D11_0001 applies only when ActivityCode is 1 and adlCheck returns False for index 0.
            If ExceptList.Contains("D11_0001") = False Then
                If adlCheck(DrgListRecord.ActivityScores, 0, True) = False Then
                    DicCode.Add("D11_0001", "선택")
                End If
            End If
        End If

        ' The six checks from here compare pairs among ActivityScores 6, 7, 9 and 10 and flag when
        ' the first score of the pair is lower. For example, scores(10) = 1 and scores(9) = 3 adds
        ' D1_11_0001; equal scores flag nothing.
        If DrgListRecord.ActivityScores(10) < DrgListRecord.ActivityScores(9) Then
            If ExceptList.Contains("D1_11_0001") = False Then
                DicCode.Add("D1_11_0001", "선택")
            End If
        End If

        If DrgListRecord.ActivityScores(10) < DrgListRecord.ActivityScores(7) Then
            If ExceptList.Contains("D1_11_0002") = False Then
                DicCode.Add("D1_11_0002", "선택")
            End If
        End If

        If DrgListRecord.ActivityScores(10) < DrgListRecord.ActivityScores(6) Then
            If ExceptList.Contains("D1_11_0003") = False Then
                DicCode.Add("D1_11_0003", "선택")
            End If
        End If

        If DrgListRecord.ActivityScores(9) < DrgListRecord.ActivityScores(7) Then
            If ExceptList.Contains("D1_11_0004") = False Then
                DicCode.Add("D1_11_0004", "선택")
            End If
        End If

        If DrgListRecord.ActivityScores(9) < DrgListRecord.ActivityScores(6) Then
            If ExceptList.Contains("D1_11_0005") = False Then
                DicCode.Add("D1_11_0005", "선택")
            End If
        End If

        If DrgListRecord.ActivityScores(7) < DrgListRecord.ActivityScores(6) Then
            If ExceptList.Contains("D1_11_0006") = False Then
                DicCode.Add("D1_11_0006", "선택")
            End If
        End If


        ' The next six checks work the same way over scores 1 to 5: score 4 is compared with 1, 2
        ' and 3, then 1, 2 and 3 are each compared with 5.
        If DrgListRecord.ActivityScores(4) < DrgListRecord.ActivityScores(1) Then
            If ExceptList.Contains("D1_11_0007") = False Then
                DicCode.Add("D1_11_0007", "선택")
            End If
        End If

        If DrgListRecord.ActivityScores(4) < DrgListRecord.ActivityScores(2) Then
            If ExceptList.Contains("D1_11_0008") = False Then
                DicCode.Add("D1_11_0008", "선택")
            End If
        End If

        If DrgListRecord.ActivityScores(4) < DrgListRecord.ActivityScores(3) Then
            If ExceptList.Contains("D1_11_0009") = False Then
                DicCode.Add("D1_11_0009", "선택")
            End If
        End If

        If DrgListRecord.ActivityScores(1) < DrgListRecord.ActivityScores(5) Then
            If ExceptList.Contains("D1_11_0010") = False Then
                DicCode.Add("D1_11_0010", "선택")
            End If
        End If

        If DrgListRecord.ActivityScores(2) < DrgListRecord.ActivityScores(5) Then
            If ExceptList.Contains("D1_11_0011") = False Then
                DicCode.Add("D1_11_0011", "선택")
            End If
        End If

        If DrgListRecord.ActivityScores(3) < DrgListRecord.ActivityScores(5) Then
            If ExceptList.Contains("D1_11_0012") = False Then
                DicCode.Add("D1_11_0012", "선택")
            End If
        End If

        ' The four B1 checks run only when ComaCode is 1, and each is skipped on its own if its
        ' code is excluded.
        If DrgListRecord.ComaCode = 1 Then
            If ExceptList.Contains("B1_0001") = False Then
                If DrgListRecord.ActivityCode <> 1 Then
                    DicCode.Add("B1_0001", "선택")
                End If
            End If

            If ExceptList.Contains("B1_0002") = False Then
                If adlCheck(DrgListRecord.ActivityScores, 4, False) = False Then
                    DicCode.Add("B1_0002", "선택")
                End If
            End If

            ' Version is a string, so the tests use text ordering. "091" and anything sorting
            ' after it use TubeFeedingDoneCode, exactly "090" uses TubeFeedingCode, and any other
            ' earlier value meets neither branch, so the rule cannot fire. The rule flags when
            ' there is no parenteral nutrition, no tube feeding and SpecialTreatmentFlags(1) is
            ' not 1.
            If ExceptList.Contains("B1_0003") = False Then
                '2021-05-28 추가 B1_3a/3b 점수 계산에 포함
                If (DrgListRecord.ParenteralNutritionCode <> 1) And ((DrgListRecord.Version = "090" And DrgListRecord.TubeFeedingCode <> 1) Or (DrgListRecord.Version >= "091" And DrgListRecord.TubeFeedingDoneCode <> 1)) And (DrgListRecord.SpecialTreatmentFlags(1) <> 1) Then
                    DicCode.Add("B1_0003", "선택")
                End If
            End If

            If ExceptList.Contains("B1_0004") = False Then
                ' Unlike B1_0003, this uses TubeFeedingCode for every version and requires both
                ' nutrition codes to be exactly 0.
                If DrgListRecord.SwallowingDifficultyCode <> 1 And (DrgListRecord.ParenteralNutritionCode = 0 And DrgListRecord.TubeFeedingCode = 0) Then
                    DicCode.Add("B1_0004", "선택")
                End If

            End If
        End If
        '2021-05-28 추가 K1_0001/K1_0002 노인장기요양 점수 예외사항 추가
        If DrgListRecord.Version >= "091" Then
            ' The same pair of K1 rules runs in both branches; only the flag index differs, 9 from
            ' version 091 on and 10 before it. Because the branches are exclusive, the K1 keys are
            ' never added twice.
            If DrgListRecord.SpecialTreatmentFlags(9) = 1 Then
                If ExceptList.Contains("K1_0001") = False Then
                    If Val(DrgListRecord.DecisionMakingCode) <> 3 Then
                        DicCode.Add("K1_0001", "선택")
                    End If
                End If

                If ExceptList.Contains("K1_0002") = False Then
                    If Val(DrgListRecord.MakeUnderstoodCode) <> 3 Then
                        DicCode.Add("K1_0002", "선택")
                    End If
                End If
            End If
        Else
            If DrgListRecord.SpecialTreatmentFlags(10) = 1 Then
                If ExceptList.Contains("K1_0001") = False Then
                    If Val(DrgListRecord.DecisionMakingCode) <> 3 Then
                        DicCode.Add("K1_0001", "선택")
                    End If
                End If

                If ExceptList.Contains("K1_0002") = False Then
                    If Val(DrgListRecord.MakeUnderstoodCode) <> 3 Then
                        DicCode.Add("K1_0002", "선택")
                    End If
                End If
            End If
        End If

        ' The KMMSE rules apply only when KmmseTestedCode evaluates to 1 through Val.
        If Val(DrgListRecord.KmmseTestedCode) = 1 Then
            If DrgListRecord.KmmseScore <= 25 And (Val(DrgListRecord.ShortTermMemoryCode) <> 1) Then
                If ExceptList.Contains("C6a_0001") = False Then
                    DicCode.Add("C6a_0001", "선택")
                End If
            End If

            If ExceptList.Contains("C6a_0002") = False Then
                ' The single excluded code C6a_0002 guards all four suffixed keys. Cases are tried
                ' in order, so a score of 12 skips the first case and lands in Is <= 15, adding
                ' C6a_0002_2 unless DecisionMakingCode is 2. A score above 25 matches no case and
                ' adds nothing.
                Select Case DrgListRecord.KmmseScore
                    Case Is <= 10
                        If Val(DrgListRecord.DecisionMakingCode) <> 3 Then
                            DicCode.Add("C6a_0002_3", "선택")
                        End If
                    Case Is <= 15
                        If Val(DrgListRecord.DecisionMakingCode) <> 2 Then
                            DicCode.Add("C6a_0002_2", "선택")
                        End If
                    Case Is <= 24
                        If Val(DrgListRecord.DecisionMakingCode) <> 1 Then
                            DicCode.Add("C6a_0002_1", "선택")
                        End If
                    Case 25
                        If Val(DrgListRecord.DecisionMakingCode) <> 0 Then
                            DicCode.Add("C6a_0002_0", "선택")
                        End If
                End Select
            End If

            ' At 19 or below, C6a_0003 and C6a_0004 can each fire independently.
            If DrgListRecord.KmmseScore <= 19 Then
                If ExceptList.Contains("C6a_0003") = False Then
                    If Val(DrgListRecord.MakeUnderstoodCode) <> 3 Then
                        DicCode.Add("C6a_0003", "선택")
                    End If
                End If

                If ExceptList.Contains("C6a_0004") = False Then
                    If DrgListRecord.ContinenceAidFlags(2) = 1 Then
                        DicCode.Add("C6a_0004", "선택")
                    End If
                End If

            End If

        End If

        ' E3_0001 needs ContinenceAidFlags(2) and SpecialTreatmentFlags(2) both equal to 1.
        If DrgListRecord.ContinenceAidFlags(2) = 1 Then
            If ExceptList.Contains("E3_0001") = False Then
                If DrgListRecord.SpecialTreatmentFlags(2) = 1 Then
                    DicCode.Add("E3_0001", "선택")
                End If
            End If
        End If

        ' The complement of E4_0001 below: any of ContinenceAidFlags 1 to 3 equal to 1 here, all three
        ' 0 there.
        If DrgListRecord.ContinenceAidFlags(1) = 1 Or DrgListRecord.ContinenceAidFlags(2) = 1 Or DrgListRecord.ContinenceAidFlags(3) = 1 Then
            ' As with B1_0003, version "090" reads VoidingDiaryCode090 and "091" or later reads
            ' VoidingDiaryCode.
            If ExceptList.Contains("E3_0002") = False Then
                '2021-09-03
                If (DrgListRecord.Version = "090" And DrgListRecord.VoidingDiaryCode090 <> 1) Or (DrgListRecord.Version >= "091" And DrgListRecord.VoidingDiaryCode <> 1) Then
                    DicCode.Add("E3_0002", "선택")
                End If
            End If
        End If

        If DrgListRecord.ContinenceAidFlags(1) = 0 And DrgListRecord.ContinenceAidFlags(2) = 0 And DrgListRecord.ContinenceAidFlags(3) = 0 Then
            ' With no continence aid flagged, E4_0001 fires when the diary code is 1, the reverse
            ' of E3_0002's condition on the diary.
            If ExceptList.Contains("E4_0001") = False Then
                '2021-09-03
                If (DrgListRecord.Version = "090" And DrgListRecord.VoidingDiaryCode090 = 1) Or (DrgListRecord.Version >= "091" And DrgListRecord.VoidingDiaryCode = 1) Then
                    DicCode.Add("E4_0001", "선택")
                End If
            End If
        End If

        ' F1_0001 needs DiseaseFlags(5) and ContinenceAidFlags(2) both equal to 1.
        If DrgListRecord.DiseaseFlags(5) = 1 Then
            If DrgListRecord.ContinenceAidFlags(2) = 1 Then
                If ExceptList.Contains("F1_0001") = False Then
                    DicCode.Add("F1_0001", "선택")
                End If
            End If
        End If


        ' H3_0001 flags parenteral or tube feeding recorded while SwallowingDifficultyCode is not
        ' 1.
        If DrgListRecord.ParenteralNutritionCode = 1 Or DrgListRecord.TubeFeedingCode = 1 Then
            If DrgListRecord.SwallowingDifficultyCode <> 1 Then
                If ExceptList.Contains("H3_0001") = False Then
                    DicCode.Add("H3_0001", "선택")
                End If
            End If
        End If


        'I1 전월 비교 분석
        PrevMonthRecord = Get_DrgData_prevMonth(1)
        ' Like the one-month lookup above, this fills a field that sprDisplay reads later; it uses
        ' the same query shifted six months back.
        SixMonthsAgoRecord = Get_DrgData_prevMonth(6)
        ' The month-to-month rules run only when the previous month's record has a non-empty chart
        ' number.
        If PrevMonthRecord.Chart <> "" Then
            Dim hasUlcerNow As Boolean = False
            Dim hadUlcerLastMonth As Boolean = False
            ' Stages 1 to 4 of both ulcer kinds are scanned, and a count above 0 in any of them
            ' counts as an ulcer. M_I1_0001 fires only for the change from an ulcer last month to
            ' none now.
            For ii As Integer = 1 To 4
                If DrgListRecord.PressureUlcerCounts(ii) > 0 Or DrgListRecord.VascularUlcerCounts(ii) > 0 Then
                    hasUlcerNow = True
                End If
                If PrevMonthRecord.PressureUlcerCounts(ii) > 0 Or PrevMonthRecord.VascularUlcerCounts(ii) > 0 Then
                    hadUlcerLastMonth = True
                End If
            Next
            If (hadUlcerLastMonth = True And hasUlcerNow = False) Then
                If ExceptList.Contains("M_I1_0001") = False Then
                    DicCode.Add("M_I1_0001", "선택")
                End If
            End If
            '2021-08-06
            If ExceptList.Contains("M_H22_0001") = False Then
                If ((DrgListRecord.BodyWeight > 0 And PrevMonthRecord.BodyWeight > 0) And (DrgListRecord.BodyWeight < PrevMonthRecord.BodyWeight)) Then
                    ' The drop is a percentage of the earlier value. For example, 60 to 57 Kg
                    ' gives 3 / 60 * 100 = 5%, which is flagged unless WeightLossCode is 1. Both
                    ' values must be above 0, which also rules out division by zero.
                    If ((PrevMonthRecord.BodyWeight - DrgListRecord.BodyWeight) / PrevMonthRecord.BodyWeight * 100 >= 5) And (DrgListRecord.WeightLossCode <> 1) Then
                        DicCode.Add("M_H22_0001", "선택")
                    End If
                End If
            End If
        End If

        '6개월전 데이터 비교
        If ExceptList.Contains("M_H22_0001") = False Then
            ' Uses the monthly formula with a 10% threshold. For example, 70 Kg six months ago and
            ' 62 Kg now gives 8 / 70 * 100 ≈ 11.4%, which is flagged unless WeightLossCode is 1.
            If SixMonthsAgoRecord.Chart <> "" Then
                If ((DrgListRecord.BodyWeight > 0 And SixMonthsAgoRecord.BodyWeight > 0) And (DrgListRecord.BodyWeight < SixMonthsAgoRecord.BodyWeight)) Then
                    If ((SixMonthsAgoRecord.BodyWeight - DrgListRecord.BodyWeight) / SixMonthsAgoRecord.BodyWeight * 100 >= 10) And (DrgListRecord.WeightLossCode <> 1) Then
                        ' The monthly check may already have added this key, and a second Add
                        ' would throw.
                        If DicCode.Keys.Contains("M_H22_0001") = False Then
                            DicCode.Add("M_H22_0001", "선택")
                        End If
                    End If
                End If
            End If
        End If

        '전월 비교 끝


        If DicCode.Count > 0 Then
            ' A key marked 필수 blocks saving and skips the prompt; otherwise saving is allowed and
            ' the user is asked whether to review the flagged items.
            If DicCode.ContainsValue("필수") = True Then
                CanSave = False
            Else
                CanSave = True
                ' Answering No returns False, so BaseSetting skips the display while CanSave stays
                ' True.
                If Msg("장기요양분석 결과 선택적으로 수정해야할 항목이 존재합니다. 수정하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                    Return False
                End If
            End If
            Return True
        Else
            ' With nothing flagged, saving is allowed, and False tells BaseSetting there is
            ' nothing to show.
            CanSave = True
            Return False
        End If

    End Function
    '차트번호/기간/차수 동일. 입원일자 동일. 퇴원일자 틀리다. 다른 데이터 정보를 취득해온다
    Private Function Get_DrgData_prevMonth(PrevMonth As Integer) As Structures.emrLtcDrgListRecord
        ' Finds the record for the same chart, type code and admission date whose start date falls
        ' in the month PrevMonth months before the current record's start. When Startymd is not a
        ' valid date or no row matches, the freshly initialized record is returned instead.
        Dim record As Structures.emrLtcDrgListRecord
        record = New Structures.emrLtcDrgListRecord
        Call record.init()
        ' Formatting with "0000-00-00" turns a yyyyMMdd number such as 20210315 into 2021-03-15 so
        ' that IsDate and CDate can parse it; a malformed value fails IsDate.
        Dim STR As String = Format(Val(DrgListRecord.Startymd), "0000-00-00")
        If IsDate(STR) = False Then
            Return record
        End If
        '시작일자
        Dim SYMD As Date = CDate(STR).AddMonths(-PrevMonth)
        ' SYMD is used only as a month, because the LIKE pattern keeps its yyyyMM part: 2021-03-15
        ' with PrevMonth 1 matches any start date beginning 202102.
        Dim SQL As String = " SELECT *, " & modCommon.Decryptsql("ldl_jumin", "ldljumin") & " FROM ltcdrglist "
        SQL &= " WHERE ldl_index = '0' "
        ' Text values are escaped with MySqlHelper.EscapeString, and appending "" first turns a
        ' Nothing value into a string.
        SQL &= " AND ldl_chart = '" & MySqlHelper.EscapeString(DrgListRecord.Chart & "") & "' "
        SQL &= " AND ldl_yuhyung = '" & MySqlHelper.EscapeString(DrgListRecord.Yuhyung & "") & "' "
        SQL &= " AND ldl_ibymd = '" & MySqlHelper.EscapeString(DrgListRecord.Ibymd & "") & "' "
        SQL &= " AND ldl_startymd LIKE '" & Format(SYMD, "yyyyMM") & "%' "
        SQL &= " AND ldl_dc <> '1' "
        ' Sorts by newest start date, so when several rows fall in the month the latest is used.
        ' Rows with ldl_dc equal to 1, or with ldl_index other than 0, are left out.
        SQL &= " ORDER BY ldl_startymd DESC "
        Dim dt As DataTable = modCommon.My_SELECT(modCommon.myCon, SQL, modCommon.WSREC.DBDir)
        If dt.Rows.Count > 0 Then
            record = ldlReadFromRs(dt.Rows.Item(0))
        End If
        dt.Dispose()
        dt = Nothing
        Return record

    End Function
    ''' <summary>
    ''' Resets the grid, writes the record's header fields, ticks the chosen activity score boxes,
    ''' fills the ulcer and weight comparison cells, then shows one section per key in DicCode.
    ''' </summary>
    Private Sub sprDisplay()
        CLEAR()
        ' Writes a value to the cell carrying the given tag; all the header fields below go
        ' through it.
        Dim SetTagValue As Action(Of String, String) = Sub(CellTag As String, Value As String)
                                                       Spread.Sheets(0).GetCellFromTag(Nothing, CellTag).Value = Value
                                                   End Sub
        SetTagValue("차트번호", DrgListRecord.Chart)
        SetTagValue("수진자명", DrgListRecord.Suname)
        SetTagValue("성/나이", DrgListRecord.Sex & "/" & Val(DrgListRecord.Nai))
        SetTagValue("작성일자", Format(Val(DrgListRecord.Ymd), "0000-00-00"))
        SetTagValue("입원일자", Format(Val(DrgListRecord.Ibymd), "0000-00-00"))
        SetTagValue("시작일자", Format(Val(DrgListRecord.Startymd), "0000-00-00"))
        If DrgListRecord.Byungsil <> "" Then
            ' Joins characters 1 to 3, 4 to 7 and 8 to 9 of Byungsil with slashes; Mid returns
            ' fewer characters when the string is shorter.
            SetTagValue("병동", Strings.Left(DrgListRecord.Byungsil, 3) & "/" & Mid(DrgListRecord.Byungsil, 4, 4) & "/" & Mid(DrgListRecord.Byungsil, 8, 2))
        End If
        SetTagValue("ADL점수", DrgListRecord.ADL)

        With Spread.Sheets(0)
            Dim cell As FarPoint.Win.Spread.Cell

            ' Each activity item ii has one box per score, tagged D{ii}_{score}; for example,
            ' score 2 on item 3 ticks D3_2. A score with no matching tag ticks nothing, because
            ' the lookup returns Nothing.
            For ii As Integer = 1 To 10
                cell = .GetCellFromTag(Nothing, "D" & ii & "_" & DrgListRecord.ActivityScores(ii))
                If Not cell Is Nothing Then
                    cell.Value = True
                End If
            Next
            ' The previous month's counts go in the p_ cells beside the current counts, for stages
            ' 1 to 4.
            For ii As Integer = 1 To 4
                .GetCellFromTag(Nothing, "M_I1_0001_p_a" & ii).Value = PrevMonthRecord.PressureUlcerCounts(ii)
                .GetCellFromTag(Nothing, "M_I1_0001_p_b" & ii).Value = PrevMonthRecord.VascularUlcerCounts(ii)
                .GetCellFromTag(Nothing, "M_I1_0001_a" & ii).Value = DrgListRecord.PressureUlcerCounts(ii)
                .GetCellFromTag(Nothing, "M_I1_0001_b" & ii).Value = DrgListRecord.VascularUlcerCounts(ii)
            Next

            ' Weight cells are filled only when the current weight is above 0, and each comparison
            ' only when the earlier weight is also above 0, which keeps the divisor non-zero. The
            ' percentage is not rounded or clamped, so a gain shows as negative; for example, 60
            ' to 63 Kg shows -5%.
            If DrgListRecord.BodyWeight > 0 Then
                .GetCellFromTag(Nothing, "M_H22_0001_현재몸무게").Value = DrgListRecord.BodyWeight & "Kg"
                If SixMonthsAgoRecord.BodyWeight > 0 Then
                    .GetCellFromTag(Nothing, "M_H22_0001_6개월전몸무게").Value = SixMonthsAgoRecord.BodyWeight & "Kg"
                    .GetCellFromTag(Nothing, "M_H22_0001_6개월전감소비율").Value = (SixMonthsAgoRecord.BodyWeight - DrgListRecord.BodyWeight) / SixMonthsAgoRecord.BodyWeight * 100 & "%"
                End If

                If PrevMonthRecord.BodyWeight > 0 Then
                    .GetCellFromTag(Nothing, "M_H22_0001_전월몸무게").Value = PrevMonthRecord.BodyWeight & "Kg"
                    .GetCellFromTag(Nothing, "M_H22_0001_전월감소비율").Value = (PrevMonthRecord.BodyWeight - DrgListRecord.BodyWeight) / PrevMonthRecord.BodyWeight * 100 & "%"
                End If
            End If

            ' Sits inside the With block, so .GetCellFromTag binds to the first sheet; the cell
            ' tagged with each code key is passed to ShowFlaggedSection.
            Dim ShowFlagged As Action(Of String) = Sub(St As String)
                                                    ShowFlaggedSection(.GetCellFromTag(Nothing, St))
                                                End Sub

            For Each key As String In DicCode.Keys
                ShowFlagged(key)
            Next
        End With


    End Sub


    ''' <summary>
    ''' Resets every tagged input cell to 0, False or Nothing and hides the rows from index 3 down,
    ''' so values from a previously shown record do not remain on the sheet.
    ''' </summary>
    Private Sub Clear()
        With Spread.Sheets(0)
            .GetCellFromTag(Nothing, "B1_0001_와상상태").Value = 0
            '3-1-4페이지
            .GetCellFromTag(Nothing, "B1_0003_정맥영양").Value = 0
            .GetCellFromTag(Nothing, "B1_0003_경관영양").Value = 0
            .GetCellFromTag(Nothing, "B1_0003_경관영양일수").Value = Nothing
            .GetCellFromTag(Nothing, "B1_0003_정맥주사").Value = 0
            .GetCellFromTag(Nothing, "B1_0003_칼로리").Value = 0
            ' The calorie and fluid cells are locked again after being zeroed.
            .GetCellFromTag(Nothing, "B1_0003_칼로리").Locked = True
            .GetCellFromTag(Nothing, "B1_0003_수분량").Value = 0
            .GetCellFromTag(Nothing, "B1_0003_수분량").Locked = True

            .GetCellFromTag(Nothing, "B1_0004_연하장애").Value = 0
            '3-1-5페이지
            .GetCellFromTag(Nothing, "K1_0001_인식기술심하게손상").Value = 0
            .GetCellFromTag(Nothing, "K1_0002_거의전혀이해시키지못함").Value = 0
            '3-1-6페이지
            .GetCellFromTag(Nothing, "E3_0001_배뇨관련루관리").Value = 0
            .GetCellFromTag(Nothing, "E3_0002_배뇨일지작성여부").Value = 0
            .GetCellFromTag(Nothing, "E3_0002_배뇨일지작성일수").Value = Nothing
            .GetCellFromTag(Nothing, "E4_0001_일정하게짜여진배뇨계획").Value = False
            .GetCellFromTag(Nothing, "E4_0001_방광훈련프로그램").Value = False
            .GetCellFromTag(Nothing, "E4_0001_규칙적도뇨").Value = False
            '3-1-7페이지
            .GetCellFromTag(Nothing, "C6a_0001_단기기억력이상").Value = 0
            .GetCellFromTag(Nothing, "C6a_0002_0_합리적의사결정").Value = 0
            .GetCellFromTag(Nothing, "C6a_0002_1_인식기술새로운상황의사결정어려움").Value = 0
            .GetCellFromTag(Nothing, "C6a_0002_2_인식기술다소손상됨").Value = 0
            .GetCellFromTag(Nothing, "C6a_0002_3_인식기술심하게손상됨").Value = 0
            .GetCellFromTag(Nothing, "C6a_0003_거의전혀이해시키지못함").Value = 0
            .GetCellFromTag(Nothing, "C6a_0004_방광훈련프로그램").Value = 0
            '3-1-9페이지
            .GetCellFromTag(Nothing, "F1_0001_방광훈련프로그램").Value = 0
            '3-2-1페이지
            .GetCellFromTag(Nothing, "B1_0004_연하장애").Value = 0

            ' Clears score boxes 0 to 4 and 8 for items 1 to 10, the same tags that sprDisplay
            ' ticks.
            For ii As Integer = 1 To 10
                For Each key As String In {"0", "1", "2", "3", "4", "8"}
                    .GetCellFromTag(Nothing, "D" & ii & "_" & key).Value = False
                Next
            Next

            For ii As Integer = 1 To 4
                .GetCellFromTag(Nothing, "M_I1_0001_p_a" & ii).Value = Nothing
                .GetCellFromTag(Nothing, "M_I1_0001_p_b" & ii).Value = Nothing
                .GetCellFromTag(Nothing, "M_I1_0001_a" & ii).Value = Nothing
                .GetCellFromTag(Nothing, "M_I1_0001_b" & ii).Value = Nothing
            Next

            .GetCellFromTag(Nothing, "M_H22_0001_6개월전몸무게").Value = Nothing
            .GetCellFromTag(Nothing, "M_H22_0001_6개월전감소비율").Value = Nothing
            .GetCellFromTag(Nothing, "M_H22_0001_전월몸무게").Value = Nothing
            .GetCellFromTag(Nothing, "M_H22_0001_전월감소비율").Value = Nothing
            .GetCellFromTag(Nothing, "M_H22_0001_현재몸무게").Value = Nothing


            ' Rows 0 to 2 stay visible; every row below them is hidden.
            .Rows(3, .RowCount - 1).Visible = False

        End With
    End Sub


#Region "Varialbe"
#End Region

End Class
End Namespace
