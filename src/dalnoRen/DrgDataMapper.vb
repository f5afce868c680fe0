' Converts one long-term-care DRG list record into a flat dataRecrod of condition flags, scores
' and day counts. GetStructure is the only method. It first fills the fields whose source members
' or item indexes depend on the record's Version. It then copies or tests the items shared by all
' versions. Last, it derives combined flags: moderate pain, the neurological rare-disease group,
' ulcer stage and foot dressing. Option Strict Off allows the implicit conversions these
' assignments use, such as comparing Val's Double result with integers.
Option Strict Off
Option Explicit On

Namespace dalnoRen
Public Class DrgDataMapper

    ''' <summary>
    ''' Holds the output of GetStructure. Boolean fields say whether a condition or treatment
    ''' applies, and Integer fields carry raw codes, scores or day counts. Because it is a
    ''' structure, any field the mapper does not assign keeps False or 0.
    ''' </summary>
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
    ''' Builds a new dataRecrod on each call and keeps no state between calls, so callers may map
    ''' records in any order.
    ''' </summary>
    Friend Shared Function GetStructure(ByVal ldlR As Structures.emrLtcDrgListRecord) As dataRecrod

        ' Every field starts at its default here; the += counter for ulcer treatments below
        ' depends on starting from 0.
        Dim R As New dataRecrod

        ' Versions 091 and 092 read several flags from different members and from item indexes one
        ' lower than other versions (HealthProblemFlags 4/5 instead of 5/6, SpecialTreatmentFlags 9/10 instead
        ' of 10/11). Fields assigned only in this branch keep False or 0 for any other version.
        Select Case ldlR.Version
            Case "091", "092"
                R.소변조절상태 = ldlR.BladderContinenceCode
                R.배뇨일지작성 = ldlR.VoidingDiaryCode = 1
                R.배뇨일지작성일수 = ldlR.VoidingDiaryDays
                R.발열일수 = ldlR.FeverDays
                R.수술3개월이내루 = ldlR.HealthProblemFlags(4) = 1
                R.출혈감염등루 = ldlR.HealthProblemFlags(5) = 1
                R.통증관련치료 = ldlR.PainTreatmentCode = 1
                R.암성통증치료 = ldlR.CancerPainTreatmentCode = 1
                R.경관영양사용 = ldlR.TubeFeedingDoneCode = 1
                R.경관실시일수 = ldlR.TubeFeedingDays
                R.화상관련처치 = ldlR.SkinTreatmentFlags(7) = 1
                R.정맥주사투약일수 = ldlR.IvMedicationDays
                R.인공호흡기 = ldlR.SpecialTreatmentFlags(9) = 1
                R.중심정맥영양 = ldlR.SpecialTreatmentFlags(10) = 1
            Case Else
                ' Other versions read the diary, cancer pain and tube feeding answers from
                ' differently named members (VoidingDiaryCode090, PainReliefCode,
                ' TubeFeedingCode).
                R.배뇨일지작성 = ldlR.VoidingDiaryCode090 = 1
                R.수술3개월이내루 = ldlR.HealthProblemFlags(5) = 1
                R.출혈감염등루 = ldlR.HealthProblemFlags(6) = 1
                R.암성통증치료 = ldlR.PainReliefCode = 1
                R.경관영양사용 = ldlR.TubeFeedingCode = 1
                R.인공호흡기 = ldlR.SpecialTreatmentFlags(10) = 1
                R.중심정맥영양 = ldlR.SpecialTreatmentFlags(11) = 1
        End Select


        R.ADL = ldlR.ADL
        R.혼수 = ldlR.ComaCode = 1
        ' All four ActivityScores items 5, 6, 8 and 10 must be 4 or more. For example, scores of
        ' 4, 4, 4 and 3 give False.
        R.ADL전체전적인도움이상 = ldlR.ActivityScores(5) >= 4 AndAlso ldlR.ActivityScores(6) >= 4 AndAlso ldlR.ActivityScores(8) >= 4 AndAlso ldlR.ActivityScores(10) >= 4
        ' Val reads the frequency as a number, so text that does not begin with digits counts as 0
        ' and is never frequent; 2 or more counts as frequent. Items 6, 7, 9 and 12 are not
        ' mapped.
        R.망상자주이상 = Val(ldlR.BehaviorSymptomFrequencies(1)) >= 2
        R.환각자주이상 = Val(ldlR.BehaviorSymptomFrequencies(2)) >= 2
        R.초조공격성자주이상 = Val(ldlR.BehaviorSymptomFrequencies(3)) >= 2
        R.우울낙담자주이상 = Val(ldlR.BehaviorSymptomFrequencies(4)) >= 2
        R.불안자주이상 = Val(ldlR.BehaviorSymptomFrequencies(5)) >= 2
        R.탈억제자주이상 = Val(ldlR.BehaviorSymptomFrequencies(8)) >= 2
        R.이상운동증상자주이상 = Val(ldlR.BehaviorSymptomFrequencies(10)) >= 2
        R.수면야간행동자주이상 = Val(ldlR.BehaviorSymptomFrequencies(11)) >= 2
        R.케어에대한저항자주이상 = Val(ldlR.BehaviorSymptomFrequencies(13)) >= 2
        R.배회자주이상 = Val(ldlR.BehaviorSymptomFrequencies(14)) >= 2
        R.일정한배뇨계획 = ldlR.ContinenceAidFlags(1) = 1
        R.방광훈련프로그램 = ldlR.ContinenceAidFlags(2) = 1
        R.규칙적도뇨 = ldlR.ContinenceAidFlags(3) = 1
        R.당뇨 = ldlR.DiseaseFlags(1) = 1
        R.사지마비 = ldlR.DiseaseFlags(6) = 1
        R.편마비 = ldlR.DiseaseFlags(7) = 1
        R.뇌성마비 = ldlR.DiseaseFlags(8) = 1

        R.파킨슨병 = ldlR.DiseaseFlags(10) = 1


        ' Needs both DiseaseFlags 11 and 5 set; either one alone gives False.
        R.척수손상에의한마비 = ldlR.DiseaseFlags(11) = 1 And ldlR.DiseaseFlags(5) = 1
        R.다발성경화증 = ldlR.DiseaseFlags(14) = 1
        R.후천성면역결핍증 = ldlR.DiseaseFlags(22) = 1
        R.치매 = ldlR.DiseaseFlags(23) = 1
        R.혈당검사매일실시 = Val(ldlR.GlucoseTestCode) = 1
        R.열 = ldlR.HealthProblemFlags(1) = 1
        R.탈수 = ldlR.HealthProblemFlags(2) = 1
        R.구토 = ldlR.HealthProblemFlags(3) = 1
        R.발열원인검사 = ldlR.FeverWorkupCode = 1

        ' PainFrequencyCode 1 and 2 set separate flags, so at most one is True, and any other code
        ' leaves both False.
        R.종종통증있음 = ldlR.PainFrequencyCode = 1
        R.매일통증있음 = ldlR.PainFrequencyCode = 2
        R.VAS = ldlR.VasCode
        R.NRS = ldlR.NrsCode
        R.FPS = ldlR.FpsCode
        R.경구섭취어려움 = ldlR.SwallowingDifficultyCode = 1
        R.체중감소 = ldlR.WeightLossCode = 1
        ' Calorie code 2 gives the 26–50 band and 3 or above gives the 51+ band, so codes below 2
        ' set neither flag.
        R.칼로리26_50 = Val(ldlR.CalorieIntakeCode) = 2
        R.칼로리51이상 = Val(ldlR.CalorieIntakeCode) >= 3
        R.섭취수분501이상 = Val(ldlR.FluidIntakeCode) >= 2
        R.화상2도이상 = ldlR.OtherSkinProblemFlags(1) = 1
        R.발의감염 = ldlR.OtherSkinProblemFlags(4) = 1
        R.개방성피부병변 = ldlR.OtherSkinProblemFlags(2) = 1
        R.수술창상 = ldlR.OtherSkinProblemFlags(3) = 1
        R.압력도구사용 = ldlR.SkinTreatmentFlags(1) = 1
        ' The ulcer treatment count covers SkinTreatmentFlags items 1 to 4 only, so it ranges 0 to 4.
        ' For example, a pressure device plus repositioning gives 2.
        If R.압력도구사용 Then R.피부궤양치료수 += 1
        R.체위변경 = ldlR.SkinTreatmentFlags(2) = 1
        If R.체위변경 Then R.피부궤양치료수 += 1
        R.피부영양공급 = ldlR.SkinTreatmentFlags(3) = 1
        If R.피부영양공급 Then R.피부궤양치료수 += 1
        R.피부궤양드레싱 = ldlR.SkinTreatmentFlags(4) = 1
        If R.피부궤양드레싱 Then R.피부궤양치료수 += 1
        R.피부궤양외드레싱 = ldlR.SkinTreatmentFlags(5) = 1
        R.수술창상치료 = ldlR.SkinTreatmentFlags(6) = 1
        ' Only injection frequency code 2 counts as daily insulin; other codes leave the flag
        ' False.
        R.인슐린매일투여 = ldlR.InjectionFrequencyCode = 2
        R.행동심리약물치료 = ldlR.BpsdMedicationCode = 1
        R.치매관련약제투여 = ldlR.DementiaMedicationCode = 1
        R.정맥주사투약 = ldlR.SpecialTreatmentFlags(1) = 1
        R.배뇨관련루 = ldlR.SpecialTreatmentFlags(2) = 1
        R.배변관련루 = ldlR.SpecialTreatmentFlags(3) = 1
        R.영양관련루 = ldlR.SpecialTreatmentFlags(4) = 1
        R.산소요법 = ldlR.SpecialTreatmentFlags(5) = 1
        ' Saturation and oxygen days are copied unchanged with no range check, even when 산소요법 is
        ' False.
        R.산소포화도 = ldlR.OxygenSaturation
        R.산소투여일수 = ldlR.OxygenDays
        R.하기도증기흡입 = ldlR.SpecialTreatmentFlags(6) = 1
        R.기관절개관관리 = ldlR.SpecialTreatmentFlags(8) = 1
        ' Rehab days are copied as given, whatever the version.
        R.전문재활치료실시일수 = ldlR.RehabTherapyDays
        ' Moderate pain is set when any scale falls in its middle band. For example, VAS 5 with
        ' NRS 0 and FPS 1 gives True, while VAS 7 alone gives False. If no scale matches, the flag
        ' stays at its default False.
        If (ldlR.VasCode >= 4 And ldlR.VasCode <= 6) Or
           (ldlR.NrsCode >= 4 And ldlR.NrsCode <= 6) Or
           ldlR.FpsCode = 3 Then
            R.보통통증 = True
        End If
        ' Any one of DiseaseFlags 12, 13 and 15 to 21 sets the group flag. Flag 14 is left out
        ' because it feeds only 다발성경화증.
        If ldlR.DiseaseFlags(12) = 1 Or
           ldlR.DiseaseFlags(13) = 1 Or
           ldlR.DiseaseFlags(15) = 1 Or
           ldlR.DiseaseFlags(16) = 1 Or
           ldlR.DiseaseFlags(17) = 1 Or
           ldlR.DiseaseFlags(18) = 1 Or
           ldlR.DiseaseFlags(19) = 1 Or
           ldlR.DiseaseFlags(20) = 1 Or
           ldlR.DiseaseFlags(21) = 1 Then
            R.신경성희귀난치성질환 = True
        End If
        ' Pressure and vascular ulcer counts are combined per stage. A patient with ulcers at both
        ' stage 2 and stage 3 gets both stage flags.
        If ldlR.PressureUlcerCounts(2) > 0 Or ldlR.VascularUlcerCounts(2) > 0 Then
            R.욕창2단계 = True
        End If
        If ldlR.PressureUlcerCounts(3) > 0 Or ldlR.PressureUlcerCounts(4) > 0 Or
           ldlR.VascularUlcerCounts(3) > 0 Or ldlR.VascularUlcerCounts(4) > 0 Then
            R.욕창3단계이상 = True
        End If
        ' The foot dressing flag also requires the non-ulcer dressing item, so it can be True only
        ' when 피부궤양외드레싱 is True.
        If ldlR.SkinTreatmentFlags(5) = 1 Then
            If ldlR.OtherDressingFootCode = 1 Then R.피부궤양외드레싱_발 = True
        End If

        Return R
    End Function

End Class
End Namespace
