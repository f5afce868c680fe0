Imports System.Windows.Forms
Imports cspModCommon
Imports dalnoRen.Structures
Namespace dalnoRen
Partial Module modLtcDRG
    Function LtcDRGMakingString090(ldlR As emrLtcDrgListRecord) As String
        Dim LineStr As String = ""
        ' The original version is kept here because the care-type "07" branch below overwrites
        ' ldlR.Version. Every later layout branch tests this saved value, not the rewritten one.
        Dim hVersion As String = ldlR.Version
        Call ServerSetupRead("00", "028")
        Select Case Trim(ldlR.Yuhyung)
            Case "07"
                ' This is a string comparison, so "091" and any later three-digit code such as
                ' "100" pick "012". The record header then carries "012" while the body still
                ' follows the "091" layout.
                If hVersion >= "091" Then
                    ldlR.Version = "012"
                Else
                    ldlR.Version = "011"
                End If
        End Select
        LineStr = hLeft(ldlR.Version, 3) ' 화면파일버전
        LineStr += hLeft(ldlR.YoyangKiho, 8) '요양기관번호
        LineStr += hLeft(ldlR.Suname, 12)    '수진자성명
        LineStr += hLeft(ldlR.Jumin, 13) '주민등록번호
        LineStr += hLeft(ldlR.Fibymd, 8) '수진자생년월일
        LineStr += hLeft(ldlR.Startymd, 8) '입원일자
        LineStr += hLeft(ldlR.Gubun, 1) ' 년도구분
        LineStr += hLeft(ldlR.Ymd, 8) '퇴원일자 [50~57] (8) : 20151003형식
        ' IIf evaluates both arguments every time. It only chooses which one is written, so Stay
        ' and Career are still read when Gubun is not "1".
        LineStr += hLeft(IIf(ldlR.Gubun = "1", ldlR.Stay, ""), 1)
        LineStr += hLeft(IIf(ldlR.Gubun = "1", ldlR.Career, ""), 1)
        LineStr += hLeft(Format(Val(ldlR.BPHigh), "000"), 3) '[61~63]
        LineStr += hLeft(Format(Val(ldlR.BPLow), "000"), 3) '[64~66]
        If ldlR.Gubun = "1" Then
            For [iN] As Integer = 1 To 4
                LineStr += hLeft(ldlR.ConsciousnessScores([iN]), 1) '[66~69]
            Next
            LineStr += hLeft(ldlR.OrientationCode, 1) '[70]
            LineStr += hLeft(IIf(ldlR.RespirationCode = 0, "", ldlR.RespirationCode), 1) '[71]
        Else
            ' Six blanks stand in for the four consciousness scores plus orientation and
            ' respiration. This keeps later positions aligned.
            LineStr += Space(6)
        End If

        If ldlR.OrientationCode = 5 Then
            For [iN] As Integer = 1 To 8
                ' CInt throws if a respiration score is not numeric.
                Dim hA12 As Integer = CInt(ldlR.RespirationScores([iN]).ToString())
                LineStr += hLeft(hA12, 1) '72-79
            Next
        Else
            LineStr += Space(8)
        End If
        If ldlR.OrientationCode = 2 Or ldlR.OrientationCode = 4 Then
            LineStr += hLeft(ldlR.SwallowingCode, 1) '80
        Else
            LineStr += Space(1)
        End If
        ' Both branches fill seven positions: the first feeding score plus six follow-ups, or
        ' seven blanks. When the first score is 1, the follow-ups are blanked.
        If ldlR.Gubun = "1" Then '' 12-16
            LineStr &= ldlR.FeedingScores(1) '' 12
            If ldlR.FeedingScores(1) = 1 Then
                LineStr += Space(6)
            Else
                For [iN] As Integer = 2 To 7
                    LineStr += hLeft(ldlR.FeedingScores([iN]), 1) '' 13-18
                Next
            End If
        Else
            LineStr += Space(7)
        End If
        '' B 영역
        LineStr += hLeft(ldlR.DietCode, 1) '[91]
        ' Diet code "0" gates all of sections B and C. Otherwise these slots get empty values or
        ' zero-filled placeholders.
        LineStr += hLeft(IIf(ldlR.DietCode = "0", ldlR.DietNote, ""), 1)  '[92]
        '' C 영역
        LineStr += hLeft(IIf(ldlR.DietCode = "0", ldlR.ComplaintCode, ""), 1) '[94]
        LineStr += hLeft(IIf(ldlR.DietCode = "0", ldlR.ComplaintNote, ""), 1) '[95]
        LineStr += hLeft(IIf(ldlR.DietCode = "0", ldlR.ComplaintDetail, ""), 1) '[96]
        LineStr += hLeft(IIf(ldlR.DietCode = "0", ldlR.ComplaintSummary, ""), 1) '[97]
        For lp As Integer = 1 To 14
            LineStr += hLeft(IIf(ldlR.DietCode = "0", ldlR.ComplaintItems(lp), ""), 1) '[ 98- 99][100]
        Next
        '' C 6 영역
        LineStr += hLeft(IIf(ldlR.DietCode = "0", ldlR.SkinCode, ""), 1) '[128]
        LineStr += hLeft(IIf(ldlR.DietCode = "0" And (ldlR.SkinCode = "1"), Format(Val(ldlR.SkinScore), "00"), "00"), 2)  ' 129, 130
        LineStr += hLeft(IIf(ldlR.DietCode = "0" And (ldlR.SkinCode = "1"), ldlR.SkinNote, "00000000"), 8)  '[131-138]
        '' C 7 영역
        LineStr += hLeft(IIf(ldlR.DietCode = "0", ldlR.ExcretionCode, ""), 1) '[139]
        ' The dot is removed from the one-decimal rate, so 3.5 is written as "35".
        LineStr += hLeft(IIf(ldlR.DietCode = "0" And (ldlR.ExcretionCode = "1"), Replace(Format(Val(ldlR.ExcretionRate), "0.0"), ".", ""), "00"), 2) '[140-141]
        LineStr += hLeft(IIf(ldlR.DietCode = "0" And (ldlR.ExcretionCode = "1"), ldlR.ExcretionNote, "00000000"), 8) '[142-149]
        LineStr += hLeft(IIf(ldlR.DietCode = "0", ldlR.ExcretionFrequency, ""), 1) '[150]
        LineStr += hLeft(IIf(ldlR.DietCode = "0" And (ldlR.ExcretionFrequency = "1"), ldlR.ExcretionAid, "0"), 1) '[ 151]
        LineStr += hLeft(IIf(ldlR.DietCode = "0" And (ldlR.ExcretionFrequency = "1"), ldlR.ExcretionAidNote, "00000000"), 8) '[152-159]
        '' D 영역
        For lp As Integer = 1 To 10
            LineStr += hLeft(ldlR.ActivityScores(lp), 1) '[160-169]
        Next
        LineStr += hLeft(ldlR.ActivityCode, 1) '[170]
        ' E 영역
        LineStr += hLeft(ldlR.CognitionCode, 1) '[171]
        LineStr += hLeft(ldlR.CognitionLevel, 1) '[172]
        For lp As Integer = 1 To 8
            LineStr += hLeft(ldlR.BehaviorScores(lp), 1) '[173-180]
            ' The eight-character group note goes between the 7th and 8th behavior scores. If it
            ' is empty, eight zeros are written.
            If lp = 7 Then
                LineStr += hLeft(IIf(ldlR.BehaviorGroupNote = "", "00000000", ldlR.BehaviorGroupNote), 8) '[181~188] 
            End If
        Next lp

        ' This is an exact match. Only "091" gets the two-digit mood frequency, and it is "00"
        ' unless the mood score is 1.
        If hVersion = "091" Then
            LineStr += hLeft(ldlR.MoodScore, 1) '[189]
            LineStr += If(ldlR.MoodScore = 1, hLeft(Format(ldlR.MoodFrequency, "00"), 2), "00")  ' [190] ~ [191]
        Else
            LineStr += hLeft(ldlR.MoodCode, 1) '[189]
        End If
        '' F 영역
        For iH As Integer = 1 To 28
            LineStr += hLeft(ldlR.MedicationScores(iH), 1) '[190]
            ' After the first medication score, 19 characters of detail for drugs A and B are
            ' inserted (1+3+3+1+3+8).
            If iH = 1 Then
                LineStr += hLeft(IIf(ldlR.MedicationScores(1) = "1", ldlR.MedicationNameA, ""), 1) '[191
                LineStr += hLeft(IIf(ldlR.MedicationScores(1) = "1" And ldlR.MedicationNameA = "1", Format(Val(ldlR.MedicationDoseA), "000"), "000"), 3) '192-194
                LineStr += hLeft(IIf(ldlR.MedicationScores(1) = "1" And ldlR.MedicationNameA = "1", Format(Val(ldlR.MedicationUnitA), "000"), "000"), 3) '195-197
                LineStr += hLeft(IIf(ldlR.MedicationScores(1) = "1", ldlR.MedicationNameB, ""), 1) '198
                ' "00.0" with the dot removed turns 2.5 into "025".
                LineStr += hLeft(IIf(ldlR.MedicationScores(1) = "1" And ldlR.MedicationNameB = "1", Replace(Format(Val(ldlR.MedicationDoseB), "00.0"), ".", ""), "000"), 3) '199-201
                LineStr += hLeft(IIf(ldlR.MedicationScores(1) = "1" And ldlR.MedicationNameB = "1", ldlR.MedicationUnitB, "00000000"), 8) '202-209
            End If
        Next
        For iH As Integer = 1 To 8
            LineStr += hLeft(ldlR.MedicationFrequencies(iH), 1) '210-217
        Next
        '' g 영역
        For iI As Integer = 1 To 7
            ' Version "091" writes six nutrition scores. Other versions write seven.
            If (hVersion = "091") AndAlso (iI > 6) Then Exit For
            LineStr += hLeft(ldlR.NutritionScores(iI), 1) ' 218
            If iI = 1 Then
                ' 12.3 is written as "123".
                LineStr += hLeft(Replace(Format(ldlR.NutritionRate, "00.0"), ".", ""), 3)  ' 219-221
                If ldlR.NutritionScores(1) = 1 Then
                    LineStr += hLeft(ldlR.NutritionCode, 1)  '[222]
                    If hVersion = "091" Then
                        LineStr += If(ldlR.NutritionCode = 1, hLeft(Format(ldlR.NutritionCount, "00"), 2), "00")
                    End If
                Else
                    LineStr += Space(1)
                    ' This adds the same two characters as the count branch, so "091" records keep
                    ' equal width.
                    If hVersion = "091" Then
                        LineStr += "00"
                    End If
                End If
            End If
        Next
        LineStr += hLeft(ldlR.PainFrequencyCode, 1)            ' [230]
        LineStr += hLeft(Format(ldlR.VasCode, "00"), 2)       ' [231~232]
        LineStr += hLeft(Format(ldlR.NrsCode, "00"), 2)       ' [233~234]
        LineStr += hLeft(ldlR.FpsCode, 1)           ' [235]
        If hVersion = "091" Then
            LineStr += hLeft(ldlR.PainReliefScore, 1)           ' [236]
            LineStr += hLeft(ldlR.PainReliefNote, 1)           ' [237]
        Else
            LineStr += hLeft(ldlR.PainReliefCode, 1)            ' [236]
        End If
        LineStr += hLeft(ldlR.SkinRiskScore, 1)            ' [237]
        LineStr += hLeft(ldlR.SkinRiskCode, 1)            ' [238]
        LineStr += hLeft(ldlR.WoundCode, 1)              ' [239]
        '' H 영역
        LineStr += hLeft(ldlR.FallCode, 1)     ' [240]
        LineStr += hLeft(ldlR.FallHistoryCode, 1)           ' [241]
        ' "000.0" with the dot removed turns 45.5 into "0455".
        LineStr += hLeft(Replace(Format(ldlR.FallHistoryRate, "000.0"), ".", ""), 4) ' [242~245]
        ' Val reads only the leading number, so a note with no leading digits is written as
        ' "00000000".
        LineStr += hLeft(Format(Val(ldlR.FallHistoryNote), "00000000"), 8)          ' [246~253]
        LineStr += hLeft(ldlR.FallRiskCode, 1)             ' [254]
        LineStr += hLeft(ldlR.FallEnvironmentCode, 1)           ' [255]
        LineStr += hLeft(Replace(Format(ldlR.FallEnvironmentRate, "000.0"), ".", ""), 4) ' [256~259]
        LineStr += hLeft(Format(Val(ldlR.FallEnvironmentNote), "00000000"), 8)          ' [260~267]
        LineStr += hLeft(ldlR.RestraintCode, 1)            ' [268]
        If hVersion = "091" Then
            LineStr += hLeft(ldlR.RestraintDetail, 1)              ' [269]
            LineStr += If(ldlR.RestraintDetail = 1, hLeft(Format(ldlR.RestraintNote, "00"), 2), "00")   ' [270~271]
        Else
            LineStr += hLeft(ldlR.RestraintScore, 1)               ' [269]
        End If
        ' The two safety notes are written if any of the three restraint flags is 1. Otherwise two
        ' blanks hold their place.
        If ldlR.RestraintCode = 1 OrElse ldlR.RestraintScore = 1 OrElse ldlR.RestraintDetail = 1 Then
            LineStr += hLeft(Val(ldlR.SafetyNoteA), 1)
            LineStr += hLeft(Val(ldlR.SafetyNoteB), 1)
        Else
            LineStr += Space(2)
        End If
        '' I 영역
        For iI As Integer = 1 To 4
            LineStr += hLeft(Format(ldlR.NeedsScores(iI), "00"), 2)
        Next
        For iI As Integer = 1 To 4
            LineStr += hLeft(Format(ldlR.NeedsDetails(iI), "00"), 2)
        Next
        LineStr += hLeft(ldlR.CarerCode, 1)
        LineStr += hLeft(Format(Val(ldlR.CarerNote), "00000000"), 8)
        LineStr += hLeft(ldlR.FamilyCode, 1)
        For iI As Integer = 1 To 5
            LineStr += hLeft(ldlR.SupportScores(iI), 1)
        Next
        For iI As Integer = 1 To 8
            ' Version "090" writes seven service scores. All other versions write eight.
            If (hVersion = "090") AndAlso (iI > 7) Then Exit For
            LineStr += hLeft(ldlR.ServiceScores(iI), 1)
            ' The day pair follows the 4th service score and the end pair follows the 5th.
            If iI = 4 Then
                LineStr += hLeft(ldlR.ServiceDayCode, 1)
                LineStr += hLeft(ldlR.ServiceDayNote, 1)
            End If
            If iI = 5 Then
                LineStr += hLeft(ldlR.ServiceEndCode, 1)
                LineStr += hLeft(ldlR.ServiceEndNote, 1)
            End If
        Next
        '' J영역
        LineStr += hLeft(ldlR.DischargePlanCode, 1)
        LineStr += hLeft(ldlR.DischargeReadiness, 1)
        LineStr += hLeft(ldlR.DischargeTarget, 1)
        LineStr += hLeft(ldlR.DischargeNotes, 1)
        ' Version "091" stops after the 11th record and puts its flags after the 9th. Other
        ' versions write all 12 and put their marks after the 10th. Only "091" adds the two-digit
        ' code after the first record.
        For iI As Integer = 1 To 12
            LineStr += hLeft(ldlR.ScoreRecords(iI), 1)
            If (hVersion = "091") AndAlso (iI = 1) Then
                LineStr += If(ldlR.ScoreRecords(iI) = 1, hLeft(Format(ldlR.ScoreRecordCode, "00"), 2), "00")
            End If
            If iI = 5 Then
                ' After the 5th record comes a four-digit rate (3.5 becomes "0035") and a
                ' two-digit note.
                LineStr += hLeft(Replace(Format(ldlR.ScoreRecordRate, "000.0"), ".", ""), 4)
                LineStr += hLeft(Format(ldlR.ScoreRecordNote, "00"), 2)
            End If
            If hVersion = "091" Then
                If iI = 9 Then
                    LineStr += hLeft(ldlR.ScoreRecordFlag1, 1)
                    LineStr += hLeft(ldlR.ScoreRecordFlag2, 1)
                End If
            Else
                If iI = 10 Then
                    LineStr += hLeft(ldlR.ScoreRecordMark1, 1)
                    LineStr += hLeft(ldlR.ScoreRecordMark2, 1)
                End If
            End If
            If hVersion = "091" AndAlso iI = 11 Then Exit For
        Next
        LineStr += hLeft(ldlR.SummaryCode, 1)
        LineStr += hLeft(ldlR.doctorName, 12) ' 작성자 성명
        LineStr += hLeft(ldlR.Tester, 12)    ' 검진자 성명
        LtcDRGMakingString090 = LineStr
    End Function
End Module
End Namespace
