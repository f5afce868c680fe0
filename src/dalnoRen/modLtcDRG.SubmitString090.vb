' Builds one fixed-position text line from a single long-term-care assessment record, section by
' section, by appending each field through hLeft with the width the layout gives it. Fields that
' do not apply are still written as blanks or zero-filled values, so later fields keep their
' positions. The record's original Version, saved in hVersion before any rewrite, decides the
' layout variant. "091" adds several two-digit day counts and drops some trailing flags, "090"
' writes one fewer skin-treatment flag, and other values take the non-"091" branches.
Imports System.Windows.Forms
Imports cspModCommon
Imports dalnoRen.Structures
Namespace dalnoRen
Partial Module modLtcDRG
    ''' <summary>
    ''' Returns the assembled line. The only change made to ldlR here is the Version rewrite for
    ''' Yuhyung "07".
    ''' </summary>
    Function LtcDRGMakingString090(ldlR As emrLtcDrgListRecord) As String
        Dim LineStr As String = ""
        ' hVersion keeps the incoming version, because ldlR.Version may be overwritten below and
        ' every layout branch must still see the original value.
        Dim hVersion As String = ldlR.Version
        Call ServerSetupRead("00", "028")
        Select Case Trim(ldlR.Yuhyung)
            Case "07"
                ' This is a string comparison on three-digit codes, so "090" takes the "011"
                ' branch and "091" or "100" takes "012".
                If hVersion >= "091" Then
                    ldlR.Version = "012"
                Else
                    ldlR.Version = "011"
                End If
        End Select
        ' The rewritten Version is the value written out, while later branches still test
        ' hVersion.
        LineStr = hLeft(ldlR.Version, 3) ' 화면파일버전
        LineStr += hLeft(ldlR.YoyangKiho, 8) '요양기관번호
        LineStr += hLeft(ldlR.Suname, 12)    '수진자성명
        LineStr += hLeft(ldlR.Jumin, 13) '주민등록번호
        LineStr += hLeft(ldlR.Fibymd, 8) '수진자생년월일
        LineStr += hLeft(ldlR.Startymd, 8) '입원일자
        LineStr += hLeft(ldlR.Gubun, 1) ' 년도구분
        LineStr += hLeft(ldlR.Ymd, 8) '퇴원일자 [50~57] (8) : 20151003형식
        ' IIf evaluates both arguments every time. It only chooses which one is written, so Stay
        ' and EducationLevelCode are still read when Gubun is not "1".
        LineStr += hLeft(IIf(ldlR.Gubun = "1", ldlR.Stay, ""), 1)
        LineStr += hLeft(IIf(ldlR.Gubun = "1", ldlR.EducationLevelCode, ""), 1)
        ' Val then Format pads blood pressure to three digits. For example, "85" becomes "085" and
        ' "120" stays "120".
        LineStr += hLeft(Format(Val(ldlR.BPHigh), "000"), 3) '[61~63]
        LineStr += hLeft(Format(Val(ldlR.BPLow), "000"), 3) '[64~66]
        If ldlR.Gubun = "1" Then
            For [iN] As Integer = 1 To 4
                LineStr += hLeft(ldlR.HealthHabitFlags([iN]), 1) '[66~69]
            Next
            LineStr += hLeft(ldlR.LtcGradeApplicationCode, 1) '[70]
            ' A grade code of 0 is written as an empty value instead of "0".
            LineStr += hLeft(IIf(ldlR.LtcGradeCode = 0, "", ldlR.LtcGradeCode), 1) '[71]
        Else
            ' Six blanks stand in for the four health-habit flags plus the care-grade application and
            ' grade. This keeps later positions aligned.
            LineStr += Space(6)
        End If

        ' Only application code 5 writes the eight service flags. Every other code pads the same
        ' eight positions with spaces.
        If ldlR.LtcGradeApplicationCode = 5 Then
            For [iN] As Integer = 1 To 8
                LineStr += hLeft(ldlR.LtcServiceFlags([iN]), 1) '72-79
            Next
        Else
            LineStr += Space(8)
        End If
        ' The intent code applies only to application codes 2 and 4, and otherwise one space holds
        ' its place.
        If ldlR.LtcGradeApplicationCode = 2 Or ldlR.LtcGradeApplicationCode = 4 Then
            LineStr += hLeft(ldlR.LtcServiceIntentCode, 1) '80
        Else
            LineStr += Space(1)
        End If
        If ldlR.Gubun = "1" Then '' 12-16
            ' Flag 1 is appended without hLeft. When it is 1, six spaces replace flags 2 to 7, and
            ' the Else branch pads seven positions to cover flag 1 plus those six.
            LineStr &= ldlR.SocialScreeningFlags(1) '' 12
            If ldlR.SocialScreeningFlags(1) = 1 Then
                LineStr += Space(6)
            Else
                For [iN] As Integer = 2 To 7
                    LineStr += hLeft(ldlR.SocialScreeningFlags([iN]), 1) '' 13-18
                Next
            End If
        Else
            LineStr += Space(7)
        End If
        '' B 영역
        LineStr += hLeft(ldlR.ComaCode, 1) '[91]
        ' ComaCode "0" gates all of sections B and C. Otherwise these slots get empty values or
        ' zero-filled placeholders.
        LineStr += hLeft(IIf(ldlR.ComaCode = "0", ldlR.DeliriumCode, ""), 1)  '[92]
        '' C 영역
        LineStr += hLeft(IIf(ldlR.ComaCode = "0", ldlR.ShortTermMemoryCode, ""), 1) '[94]
        LineStr += hLeft(IIf(ldlR.ComaCode = "0", ldlR.DecisionMakingCode, ""), 1) '[95]
        LineStr += hLeft(IIf(ldlR.ComaCode = "0", ldlR.MakeUnderstoodCode, ""), 1) '[96]
        LineStr += hLeft(IIf(ldlR.ComaCode = "0", ldlR.VerbalExpressionCode, ""), 1) '[97]
        For lp As Integer = 1 To 14
            LineStr += hLeft(IIf(ldlR.ComaCode = "0", ldlR.BehaviorSymptomFrequencies(lp), ""), 1) '[ 98- 99][100]
        Next
        '' C 6 영역
        LineStr += hLeft(IIf(ldlR.ComaCode = "0", ldlR.KmmseTestedCode, ""), 1) '[128]
        ' The score is only written when ComaCode is "0" and the K-MMSE was done. For example, "5"
        ' gives "05" and "27" gives "27", with "00" otherwise.
        LineStr += hLeft(IIf(ldlR.ComaCode = "0" And (ldlR.KmmseTestedCode = "1"), Format(Val(ldlR.KmmseScore), "00"), "00"), 2)  ' 129, 130
        LineStr += hLeft(IIf(ldlR.ComaCode = "0" And (ldlR.KmmseTestedCode = "1"), ldlR.KmmseTestDate, "00000000"), 8)  '[131-138]
        '' C 7 영역
        LineStr += hLeft(IIf(ldlR.ComaCode = "0", ldlR.CdrTestedCode, ""), 1) '[139]
        ' Removing the decimal point turns a CDR score into two digits. For example, 0.5 gives
        ' "05" and 2 gives "2.0", then "20".
        LineStr += hLeft(IIf(ldlR.ComaCode = "0" And (ldlR.CdrTestedCode = "1"), Replace(Format(Val(ldlR.CdrScore), "0.0"), ".", ""), "00"), 2) '[140-141]
        LineStr += hLeft(IIf(ldlR.ComaCode = "0" And (ldlR.CdrTestedCode = "1"), ldlR.CdrTestDate, "00000000"), 8) '[142-149]
        LineStr += hLeft(IIf(ldlR.ComaCode = "0", ldlR.GdsTestedCode, ""), 1) '[150]
        LineStr += hLeft(IIf(ldlR.ComaCode = "0" And (ldlR.GdsTestedCode = "1"), ldlR.GdsScore, "0"), 1) '[ 151]
        LineStr += hLeft(IIf(ldlR.ComaCode = "0" And (ldlR.GdsTestedCode = "1"), ldlR.GdsTestDate, "00000000"), 8) '[152-159]
        '' D 영역
        For lp As Integer = 1 To 10
            ' The ten activity scores are written one character each, with no gating.
            LineStr += hLeft(ldlR.ActivityScores(lp), 1) '[160-169]
        Next
        LineStr += hLeft(ldlR.ActivityCode, 1) '[170]
        ' E 영역
        LineStr += hLeft(ldlR.BowelContinenceCode, 1) '[171]
        LineStr += hLeft(ldlR.BladderContinenceCode, 1) '[172]
        For lp As Integer = 1 To 8
            LineStr += hLeft(ldlR.ContinenceAidFlags(lp), 1) '[173-180]
            If lp = 7 Then
                ' The catheter insertion date is placed between aid flags 7 and 8, and an empty
                ' date becomes "00000000".
                LineStr += hLeft(IIf(ldlR.CatheterInsertDate = "", "00000000", ldlR.CatheterInsertDate), 8) '[181~188] 
            End If
        Next lp

        ' This is an exact match. Only "091" gets the two-digit voiding-diary days, and it is "00"
        ' unless VoidingDiaryCode is 1.
        If hVersion = "091" Then
            LineStr += hLeft(ldlR.VoidingDiaryCode, 1) '[189]
            ' Days are two-digit, so 3 gives "03".
            LineStr += If(ldlR.VoidingDiaryCode = 1, hLeft(Format(ldlR.VoidingDiaryDays, "00"), 2), "00")  ' [190] ~ [191]
        Else
            LineStr += hLeft(ldlR.VoidingDiaryCode090, 1) '[189]
        End If
        '' F 영역
        For iH As Integer = 1 To 28
            ' Only disease flag 1 carries follow-up fields, namely the glucose and HbA1c results
            ' inserted right after it.
            LineStr += hLeft(ldlR.DiseaseFlags(iH), 1) '[190]
            If iH = 1 Then
                LineStr += hLeft(IIf(ldlR.DiseaseFlags(1) = "1", ldlR.GlucoseTestCode, ""), 1) '[191
                ' Glucose values are written only when flag 1 and the test code are both "1",
                ' padded to three digits, so 95 gives "095".
                LineStr += hLeft(IIf(ldlR.DiseaseFlags(1) = "1" And ldlR.GlucoseTestCode = "1", Format(Val(ldlR.FastingGlucose), "000"), "000"), 3) '192-194
                LineStr += hLeft(IIf(ldlR.DiseaseFlags(1) = "1" And ldlR.GlucoseTestCode = "1", Format(Val(ldlR.PostprandialGlucose), "000"), "000"), 3) '195-197
                LineStr += hLeft(IIf(ldlR.DiseaseFlags(1) = "1", ldlR.HbA1cTestCode, ""), 1) '198
                ' HbA1c is formatted "00.0" and then the dot is removed. For example, 6.5 gives
                ' "06.5", then "065", and 12.3 gives "123".
                LineStr += hLeft(IIf(ldlR.DiseaseFlags(1) = "1" And ldlR.HbA1cTestCode = "1", Replace(Format(Val(ldlR.HbA1cValue), "00.0"), ".", ""), "000"), 3) '199-201
                LineStr += hLeft(IIf(ldlR.DiseaseFlags(1) = "1" And ldlR.HbA1cTestCode = "1", ldlR.HbA1cTestDate, "00000000"), 8) '202-209
            End If
        Next
        For iH As Integer = 1 To 8
            LineStr += hLeft(ldlR.NutritionDisorderFlags(iH), 1) '210-217
        Next
        '' g 영역
        For iI As Integer = 1 To 7
            ' For "091" the loop stops after six health-problem flags. Other versions write all
            ' seven.
            If (hVersion = "091") AndAlso (iI > 6) Then Exit For
            LineStr += hLeft(ldlR.HealthProblemFlags(iI), 1) ' 218
            If iI = 1 Then
                ' Body temperature follows flag 1 whatever that flag's value is. For example, 36.5
                ' gives "36.5", then "365".
                LineStr += hLeft(Replace(Format(ldlR.BodyTemperature, "00.0"), ".", ""), 3)  ' 219-221
                ' Both branches produce the same width. Either the workup code or one space is
                ' written, and for "091" either the days or "00" follows.
                If ldlR.HealthProblemFlags(1) = 1 Then
                    LineStr += hLeft(ldlR.FeverWorkupCode, 1)  '[222]
                    If hVersion = "091" Then
                        LineStr += If(ldlR.FeverWorkupCode = 1, hLeft(Format(ldlR.FeverDays, "00"), 2), "00")
                    End If
                Else
                    LineStr += Space(1)
                    If hVersion = "091" Then
                        LineStr += "00"
                    End If
                End If
            End If
        Next
        LineStr += hLeft(ldlR.PainFrequencyCode, 1)            ' [230]
        ' VAS and NRS are two-digit, so 7 gives "07".
        LineStr += hLeft(Format(ldlR.VasCode, "00"), 2)       ' [231~232]
        LineStr += hLeft(Format(ldlR.NrsCode, "00"), 2)       ' [233~234]
        LineStr += hLeft(ldlR.FpsCode, 1)           ' [235]
        If hVersion = "091" Then
            LineStr += hLeft(ldlR.PainTreatmentCode, 1)           ' [236]
            LineStr += hLeft(ldlR.CancerPainTreatmentCode, 1)           ' [237]
        Else
            LineStr += hLeft(ldlR.PainReliefCode, 1)            ' [236]
        End If
        LineStr += hLeft(ldlR.FallPast30DaysCode, 1)            ' [237]
        LineStr += hLeft(ldlR.Fall31To180DaysCode, 1)            ' [238]
        LineStr += hLeft(ldlR.TerminalIllnessCode, 1)              ' [239]
        '' H 영역
        LineStr += hLeft(ldlR.SwallowingDifficultyCode, 1)     ' [240]
        LineStr += hLeft(ldlR.WeightMeasuredCode, 1)           ' [241]
        ' Weight is formatted "000.0" without the dot, so 62.3 gives "062.3", then "0623". Height
        ' below uses the same rule.
        LineStr += hLeft(Replace(Format(ldlR.BodyWeight, "000.0"), ".", ""), 4) ' [242~245]
        ' Val before Format makes a date with no leading digits come out as "00000000".
        LineStr += hLeft(Format(Val(ldlR.WeightMeasureDate), "00000000"), 8)          ' [246~253]
        LineStr += hLeft(ldlR.WeightLossCode, 1)             ' [254]
        LineStr += hLeft(ldlR.HeightMeasuredCode, 1)           ' [255]
        LineStr += hLeft(Replace(Format(ldlR.BodyHeight, "000.0"), ".", ""), 4) ' [256~259]
        LineStr += hLeft(Format(Val(ldlR.HeightMeasureDate), "00000000"), 8)          ' [260~267]
        LineStr += hLeft(ldlR.ParenteralNutritionCode, 1)            ' [268]
        If hVersion = "091" Then
            LineStr += hLeft(ldlR.TubeFeedingDoneCode, 1)              ' [269]
            ' Tube-feeding days are written only for "091", as two digits when the done code is 1
            ' and as "00" otherwise.
            LineStr += If(ldlR.TubeFeedingDoneCode = 1, hLeft(Format(ldlR.TubeFeedingDays, "00"), 2), "00")   ' [270~271]
        Else
            LineStr += hLeft(ldlR.TubeFeedingCode, 1)               ' [269]
        End If
        ' The calorie and fluid intake codes are written if any of the three feeding flags is 1. Otherwise two
        ' blanks hold their place.
        If ldlR.ParenteralNutritionCode = 1 OrElse ldlR.TubeFeedingCode = 1 OrElse ldlR.TubeFeedingDoneCode = 1 Then
            ' This tests TubeFeedingCode and TubeFeedingDoneCode regardless of version, although
            ' only one of them was written above.
            LineStr += hLeft(Val(ldlR.CalorieIntakeCode), 1)
            LineStr += hLeft(Val(ldlR.FluidIntakeCode), 1)
        Else
            LineStr += Space(2)
        End If
        '' I 영역
        For iI As Integer = 1 To 4
            ' Each ulcer stage count takes two digits, across four stages for pressure ulcers and
            ' four for vascular ulcers.
            LineStr += hLeft(Format(ldlR.PressureUlcerCounts(iI), "00"), 2)
        Next
        For iI As Integer = 1 To 4
            LineStr += hLeft(Format(ldlR.VascularUlcerCounts(iI), "00"), 2)
        Next
        LineStr += hLeft(ldlR.NewPressureUlcerCode, 1)
        ' As with the weight date, Val then Format zero-fills the new pressure-ulcer date.
        LineStr += hLeft(Format(Val(ldlR.NewPressureUlcerDate), "00000000"), 8)
        LineStr += hLeft(ldlR.PressureUlcerHistoryCode, 1)
        For iI As Integer = 1 To 5
            LineStr += hLeft(ldlR.OtherSkinProblemFlags(iI), 1)
        Next
        For iI As Integer = 1 To 8
            ' Version "090" writes seven skin-treatment flags. All other versions write eight.
            If (hVersion = "090") AndAlso (iI > 7) Then Exit For
            LineStr += hLeft(ldlR.SkinTreatmentFlags(iI), 1)
            ' The foot/other-site pair of treatment 4 follows it, and that of treatment 5 follows the 5th.
            If iI = 4 Then
                ' The foot and non-foot dressing codes for treatment 4 are inserted right after
                ' flag 4.
                LineStr += hLeft(ldlR.UlcerDressingFootCode, 1)
                LineStr += hLeft(ldlR.UlcerDressingNonFootCode, 1)
            End If
            If iI = 5 Then
                LineStr += hLeft(ldlR.OtherDressingFootCode, 1)
                LineStr += hLeft(ldlR.OtherDressingNonFootCode, 1)
            End If
        Next
        '' J영역
        LineStr += hLeft(ldlR.InjectionFrequencyCode, 1)
        LineStr += hLeft(ldlR.BpsdMedicationCode, 1)
        LineStr += hLeft(ldlR.DementiaMedicationCode, 1)
        LineStr += hLeft(ldlR.MedicationCountCode, 1)
        For iI As Integer = 1 To 12
            LineStr += hLeft(ldlR.SpecialTreatmentFlags(iI), 1)
            If (hVersion = "091") AndAlso (iI = 1) Then
                ' For "091" only, the IV medication days follow special-treatment flag 1, as two
                ' digits or "00".
                LineStr += If(ldlR.SpecialTreatmentFlags(iI) = 1, hLeft(Format(ldlR.IvMedicationDays, "00"), 2), "00")
            End If
            If iI = 5 Then
                ' Oxygen saturation and days follow flag 5 in every version. For example, 98 gives
                ' "098.0", then "0980".
                LineStr += hLeft(Replace(Format(ldlR.OxygenSaturation, "000.0"), ".", ""), 4)
                LineStr += hLeft(Format(ldlR.OxygenDays, "00"), 2)
            End If
            ' The ventilator codes come after flag 9 for "091" and after flag 10 otherwise, each
            ' using its own pair of fields.
            If hVersion = "091" Then
                If iI = 9 Then
                    LineStr += hLeft(ldlR.VentilatorPersonalCode, 1)
                    LineStr += hLeft(ldlR.VentilatorHospitalCode, 1)
                End If
            Else
                If iI = 10 Then
                    LineStr += hLeft(ldlR.VentilatorPersonalCode090, 1)
                    LineStr += hLeft(ldlR.VentilatorHospitalCode090, 1)
                End If
            End If
            ' "091" writes eleven special-treatment flags and other versions write twelve.
            If hVersion = "091" AndAlso iI = 11 Then Exit For
        Next
        LineStr += hLeft(ldlR.RehabTherapyDays, 1)
        ' The author and examiner names close the line, at twelve positions each.
        LineStr += hLeft(ldlR.doctorName, 12) ' 작성자 성명
        LineStr += hLeft(ldlR.Tester, 12)    ' 검진자 성명
        ' The result is returned by assigning it to the function name.
        LtcDRGMakingString090 = LineStr
    End Function
End Module
End Namespace
