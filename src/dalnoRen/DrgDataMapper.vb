Option Strict Off
Option Explicit On

Namespace dalnoRen
Public Class DrgDataMapper

    Friend Structure dataRecrod
        Dim Grade As String
        Dim ADL As Integer
        Dim 혼수 As Boolean
        Dim ADL전체전적인도움이상 As Boolean
        Dim 중심정맥영양 As Boolean
        Dim 인공호흡기 As Boolean
        Dim 뇌성마비 As Boolean
        Dim 척수손상에의한마비 As Boolean
        Dim 편마비 As Boolean
        Dim 파킨슨병 As Boolean
        Dim 후천성면역결핍증 As Boolean
        Dim 다발성경화증 As Boolean
        Dim 사지마비 As Boolean
        Dim 신경성희귀난치성질환 As Boolean
        Dim 욕창2단계 As Boolean
        Dim 욕창3단계이상 As Boolean
        Dim 압력도구사용 As Boolean
        Dim 체위변경 As Boolean
        Dim 피부영양공급 As Boolean
        Dim 피부궤양드레싱 As Boolean
        Dim 피부궤양외드레싱 As Boolean
        Dim 피부궤양치료수 As Integer
        Dim 열 As Boolean
        Dim 탈수 As Boolean
        Dim 구토 As Boolean
        Dim 체중감소 As Boolean
        Dim 발열원인검사 As Boolean
        Dim 발열일수 As Integer
        Dim 화상2도이상 As Boolean
        Dim VAS As Integer
        Dim NRS As Integer
        Dim FPS As Integer
        Dim 종종통증있음 As Boolean
        Dim 매일통증있음 As Boolean
        Dim 보통통증 As Boolean
        Dim 경구섭취어려움 As Boolean
        Dim 경관영양사용 As Boolean
        Dim 경관실시일수 As Integer
        Dim 칼로리51이상 As Boolean
        Dim 칼로리26_50 As Boolean
        Dim 섭취수분501이상 As Boolean
        Dim 기관절개관관리 As Boolean
        Dim 당뇨 As Boolean
        Dim 발의감염 As Boolean
        Dim 피부궤양외드레싱_발 As Boolean
        Dim 인슐린매일투여 As Boolean
        Dim 혈당검사매일실시 As Boolean
        Dim 산소요법 As Boolean
        Dim 산소포화도 As Integer
        Dim 산소투여일수 As Integer
        Dim 통증관련치료 As Boolean
        Dim 암성통증치료 As Boolean
        Dim 정맥주사투약 As Boolean
        Dim 정맥주사투약일수 As Integer
        Dim 하기도증기흡입 As Boolean
        Dim 수술창상 As Boolean
        Dim 수술창상치료 As Boolean
        Dim 화상관련처치 As Boolean
        Dim 개방성피부병변 As Boolean
        Dim 수술3개월이내루 As Boolean
        Dim 출혈감염등루 As Boolean
        Dim 배뇨관련루 As Boolean
        Dim 배변관련루 As Boolean
        Dim 영양관련루 As Boolean
        Dim 소변조절상태 As Integer
        Dim 배뇨일지작성 As Boolean
        Dim 배뇨일지작성일수 As Integer
        Dim 일정한배뇨계획 As Boolean
        Dim 방광훈련프로그램 As Boolean
        Dim 규칙적도뇨 As Boolean
        Dim 치매 As Boolean
        Dim 행동심리약물치료 As Boolean
        Dim 치매관련약제투여 As Boolean
        Dim 탈억제자주이상 As Boolean
        Dim 망상자주이상 As Boolean
        Dim 환각자주이상 As Boolean
        Dim 초조공격성자주이상 As Boolean
        Dim 케어에대한저항자주이상 As Boolean
        Dim 배회자주이상 As Boolean
        Dim 우울낙담자주이상 As Boolean
        Dim 불안자주이상 As Boolean
        Dim 이상운동증상자주이상 As Boolean
        Dim 수면야간행동자주이상 As Boolean
        Dim 전문재활치료실시일수 As Integer
    End Structure
    ''' <summary>
    ''' Builds one flag record from an assessment row. The meaning of each source member depends on
    ''' ldlR.Version.
    ''' </summary>
    Friend Shared Function GetStructure(ByVal ldlR As Structures.emrLtcDrgListRecord) As dataRecrod

        ' Unassigned members stay at False, 0 or Nothing. Grade is never set here.
        Dim R As New dataRecrod

        ' Versions 091 and 092 read several flags from different members and from item indexes one
        ' lower than other versions (NutritionScores 4/5 instead of 5/6, ScoreRecords 9/10 instead
        ' of 10/11). Fields assigned only in this branch keep False or 0 for any other version.
        Select Case ldlR.Version
            Case "091", "092"
                R.소변조절상태 = ldlR.CognitionLevel
                R.배뇨일지작성 = ldlR.MoodScore = 1
                R.배뇨일지작성일수 = ldlR.MoodFrequency
                R.발열일수 = ldlR.NutritionCount
                R.수술3개월이내루 = ldlR.NutritionScores(4) = 1
                R.출혈감염등루 = ldlR.NutritionScores(5) = 1
                R.통증관련치료 = ldlR.PainReliefScore = 1
                R.암성통증치료 = ldlR.PainReliefNote = 1
                R.경관영양사용 = ldlR.RestraintDetail = 1
                R.경관실시일수 = ldlR.RestraintNote
                R.화상관련처치 = ldlR.ServiceScores(7) = 1
                R.정맥주사투약일수 = ldlR.ScoreRecordCode
                R.인공호흡기 = ldlR.ScoreRecords(9) = 1
                R.중심정맥영양 = ldlR.ScoreRecords(10) = 1
            Case Else
                R.배뇨일지작성 = ldlR.MoodCode = 1
                R.수술3개월이내루 = ldlR.NutritionScores(5) = 1
                R.출혈감염등루 = ldlR.NutritionScores(6) = 1
                R.암성통증치료 = ldlR.PainReliefCode = 1
                R.경관영양사용 = ldlR.RestraintScore = 1
                R.인공호흡기 = ldlR.ScoreRecords(10) = 1
                R.중심정맥영양 = ldlR.ScoreRecords(11) = 1
        End Select


        R.ADL = ldlR.ADL
        R.혼수 = ldlR.DietCode = 1
        ' All four activity items must score at least 4. One lower score clears the flag.
        R.ADL전체전적인도움이상 = ldlR.ActivityScores(5) >= 4 AndAlso ldlR.ActivityScores(6) >= 4 AndAlso ldlR.ActivityScores(8) >= 4 AndAlso ldlR.ActivityScores(10) >= 4
        ' Val yields 0 for blank or non-numeric text, so an unanswered item never counts as
        ' frequent.
        R.망상자주이상 = Val(ldlR.ComplaintItems(1)) >= 2
        R.환각자주이상 = Val(ldlR.ComplaintItems(2)) >= 2
        R.초조공격성자주이상 = Val(ldlR.ComplaintItems(3)) >= 2
        R.우울낙담자주이상 = Val(ldlR.ComplaintItems(4)) >= 2
        R.불안자주이상 = Val(ldlR.ComplaintItems(5)) >= 2
        R.탈억제자주이상 = Val(ldlR.ComplaintItems(8)) >= 2
        R.이상운동증상자주이상 = Val(ldlR.ComplaintItems(10)) >= 2
        R.수면야간행동자주이상 = Val(ldlR.ComplaintItems(11)) >= 2
        R.케어에대한저항자주이상 = Val(ldlR.ComplaintItems(13)) >= 2
        R.배회자주이상 = Val(ldlR.ComplaintItems(14)) >= 2
        R.일정한배뇨계획 = ldlR.BehaviorScores(1) = 1
        R.방광훈련프로그램 = ldlR.BehaviorScores(2) = 1
        R.규칙적도뇨 = ldlR.BehaviorScores(3) = 1
        R.당뇨 = ldlR.MedicationScores(1) = 1
        R.사지마비 = ldlR.MedicationScores(6) = 1
        R.편마비 = ldlR.MedicationScores(7) = 1
        R.뇌성마비 = ldlR.MedicationScores(8) = 1

        R.파킨슨병 = ldlR.MedicationScores(10) = 1


        ' Both items 11 and 5 must be 1. Either one alone leaves the flag False.
        R.척수손상에의한마비 = ldlR.MedicationScores(11) = 1 And ldlR.MedicationScores(5) = 1
        R.다발성경화증 = ldlR.MedicationScores(14) = 1
        R.후천성면역결핍증 = ldlR.MedicationScores(22) = 1
        R.치매 = ldlR.MedicationScores(23) = 1
        R.혈당검사매일실시 = Val(ldlR.MedicationNameA) = 1
        R.열 = ldlR.NutritionScores(1) = 1
        R.탈수 = ldlR.NutritionScores(2) = 1
        R.구토 = ldlR.NutritionScores(3) = 1
        R.발열원인검사 = ldlR.NutritionCode = 1

        R.종종통증있음 = ldlR.PainFrequencyCode = 1
        ' Codes 1 and 2 are exclusive, and any other code leaves both flags False.
        R.매일통증있음 = ldlR.PainFrequencyCode = 2
        R.VAS = ldlR.VasCode
        R.NRS = ldlR.NrsCode
        R.FPS = ldlR.FpsCode
        R.경구섭취어려움 = ldlR.FallCode = 1
        R.체중감소 = ldlR.FallRiskCode = 1
        ' Code 2 sets only the 26–50 flag and 3 or more sets only the 51+ flag, so the two are
        ' exclusive. Code 1 or blank sets neither.
        R.칼로리26_50 = Val(ldlR.SafetyNoteA) = 2
        R.칼로리51이상 = Val(ldlR.SafetyNoteA) >= 3
        R.섭취수분501이상 = Val(ldlR.SafetyNoteB) >= 2
        R.화상2도이상 = ldlR.SupportScores(1) = 1
        R.발의감염 = ldlR.SupportScores(4) = 1
        R.개방성피부병변 = ldlR.SupportScores(2) = 1
        R.수술창상 = ldlR.SupportScores(3) = 1
        R.압력도구사용 = ldlR.ServiceScores(1) = 1
        ' The ulcer treatment count covers ServiceScores items 1 to 4 only, so it ranges 0 to 4.
        ' For example, a pressure device plus repositioning gives 2.
        If R.압력도구사용 Then R.피부궤양치료수 += 1
        R.체위변경 = ldlR.ServiceScores(2) = 1
        If R.체위변경 Then R.피부궤양치료수 += 1
        R.피부영양공급 = ldlR.ServiceScores(3) = 1
        If R.피부영양공급 Then R.피부궤양치료수 += 1
        R.피부궤양드레싱 = ldlR.ServiceScores(4) = 1
        If R.피부궤양드레싱 Then R.피부궤양치료수 += 1
        R.피부궤양외드레싱 = ldlR.ServiceScores(5) = 1
        R.수술창상치료 = ldlR.ServiceScores(6) = 1
        R.인슐린매일투여 = ldlR.DischargePlanCode = 2
        R.행동심리약물치료 = ldlR.DischargeReadiness = 1
        R.치매관련약제투여 = ldlR.DischargeTarget = 1
        R.정맥주사투약 = ldlR.ScoreRecords(1) = 1
        R.배뇨관련루 = ldlR.ScoreRecords(2) = 1
        R.배변관련루 = ldlR.ScoreRecords(3) = 1
        R.영양관련루 = ldlR.ScoreRecords(4) = 1
        R.산소요법 = ldlR.ScoreRecords(5) = 1
        R.산소포화도 = ldlR.ScoreRecordRate
        R.산소투여일수 = ldlR.ScoreRecordNote
        R.하기도증기흡입 = ldlR.ScoreRecords(6) = 1
        R.기관절개관관리 = ldlR.ScoreRecords(8) = 1
        R.전문재활치료실시일수 = ldlR.SummaryCode
        ' Moderate pain means VAS or NRS between 4 and 6 inclusive, or FPS exactly 3. Nothing else
        ' sets this flag, so it stays False when none of these match.
        If (ldlR.VasCode >= 4 And ldlR.VasCode <= 6) Or
           (ldlR.NrsCode >= 4 And ldlR.NrsCode <= 6) Or
           ldlR.FpsCode = 3 Then
            R.보통통증 = True
        End If
        ' Any one of these items is enough. Items 14 and 22 feed their own flags instead.
        If ldlR.MedicationScores(12) = 1 Or
           ldlR.MedicationScores(13) = 1 Or
           ldlR.MedicationScores(15) = 1 Or
           ldlR.MedicationScores(16) = 1 Or
           ldlR.MedicationScores(17) = 1 Or
           ldlR.MedicationScores(18) = 1 Or
           ldlR.MedicationScores(19) = 1 Or
           ldlR.MedicationScores(20) = 1 Or
           ldlR.MedicationScores(21) = 1 Then
            R.신경성희귀난치성질환 = True
        End If
        ' A positive value in either the score or the detail entry for stage 2 sets the flag.
        If ldlR.NeedsScores(2) > 0 Or ldlR.NeedsDetails(2) > 0 Then
            R.욕창2단계 = True
        End If
        If ldlR.NeedsScores(3) > 0 Or ldlR.NeedsScores(4) > 0 Or
           ldlR.NeedsDetails(3) > 0 Or ldlR.NeedsDetails(4) > 0 Then
            R.욕창3단계이상 = True
        End If
        ' The foot dressing flag is set only when the non-ulcer dressing item is also 1.
        If ldlR.ServiceScores(5) = 1 Then
            If ldlR.ServiceEndCode = 1 Then R.피부궤양외드레싱_발 = True
        End If

        Return R
    End Function

End Class
End Namespace
