' Builds one text line for a long-term-care DRG submission from an assessment record, an
' institution code (YoyangKiho) and a DRG code. The single function first routes by start date:
' records starting on or after 20191101 are handed whole to LtcDRGMakingString090 or
' LtcDRGMakingString092, and only older records are assembled here. The older layout is built by
' appending each item through hLeft with its own width. Many items are written only when a
' controlling code allows them, with blanks or zeros written otherwise. Because position in the
' line is set purely by append order, inserting, removing or reordering any append shifts every
' later item.
Imports VB = Microsoft.VisualBasic
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType

Imports cspModCommon

Namespace dalnoRen
Partial Module modLtcDRG
    ''' <summary>
    ''' LDRGCode is passed ByVal, so shortening it below changes only the local copy, not the
    ''' caller's value.
    ''' </summary>
    Function LtcDRGMakingString(ldlR As Structures.emrLtcDrgListRecord, YoyangKiho As String, LDRGCode As String) As String
        Dim rtnVal As String
        rtnVal = ""
        Dim index As Integer
        Dim isOldVer As Boolean
        Dim LineStr As String

        ' Dates are yyyymmdd strings, so string comparison follows calendar order. A start of
        ' 20240815 with Yuhyung "07" goes to 090 because it is before 20250101. A start of
        ' 20250301 with Yuhyung "07", or any type from 20240701 on, goes to 092. Starts from
        ' 20191101 through 20240630 go to 090.
        If Trim(ldlR.Startymd) >= "20191101" Then
            If Trim(ldlR.Startymd) >= "20240701" Then
                If Trim(ldlR.Yuhyung) = "07" AndAlso Trim(ldlR.Startymd) < "20250101" Then
                    rtnVal = LtcDRGMakingString090(ldlR)
                Else
                    rtnVal = LtcDRGMakingString092(ldlR)
                End If
            Else
                rtnVal = LtcDRGMakingString090(ldlR)
            End If
            Return rtnVal
        End If

        LineStr = ""
        isOldVer = False
        ' Picks the version prefix. For "07" the version is always "010", whatever Setup127 holds.
        ' For the other types it is the first three characters of Setup113, capped so that an
        ' empty value or one at or above "089" becomes "089" (e.g. "091" gives "089" and "085"
        ' stays). Type "08" with Ymd before 20150301 is marked old and gets no version at all.
        Select Case Trim(ldlR.Yuhyung)
            Case "07"
                ldlR.version = Mid(WSREC.Setup127, 1, 3)
                If Trim(ldlR.version) <> "010" Then ldlR.version = "010"
            Case "08"
                If Trim(ldlR.Ymd) < "20150301" Then
                    isOldVer = True
                Else
                    ldlR.version = Mid(WSREC.Setup113, 1, 3)
                    If Trim(ldlR.version) = "" Or Trim(ldlR.version) >= "089" Then
                        ldlR.version = "089"
                    End If
                End If
            Case Else
                ldlR.version = Mid(WSREC.Setup113, 1, 3)
                If Trim(ldlR.version) = "" Or Trim(ldlR.version) >= "089" Then
                    ldlR.version = "089"
                End If
        End Select

        If Not isOldVer Then
            If Trim(ldlR.Yuhyung) = "08" Then
                ' For type "08" only the first three characters of the DRG code are kept. The code
                ' is later appended with width 3 in every case.
                LDRGCode = Left(LDRGCode, 3)
            End If

            ' Old-version lines start directly with the institution code, with no three-character
            ' version in front.
            LineStr = hLeft(ldlR.version, 3)
        End If

        LineStr = LineStr + hLeft(YoyangKiho, 8)
        LineStr = LineStr + hLeft(ldlR.Suname, 12)
        LineStr = LineStr + hLeft(ldlR.Jumin, 13)
        ' Type "08" fills this slot with Etc3 instead of Fibymd.
        LineStr = LineStr + hLeft(IIf(ldlR.Yuhyung = "08", ldlR.Etc3, ldlR.Fibymd), 8)
        LineStr = LineStr + hLeft(ldlR.Startymd, 8)
        LineStr = LineStr + hLeft(ldlR.Gubun, 1)
        LineStr = LineStr + hLeft(ldlR.Ymd, 8)
        ' Stay and EducationLevelCode are sent only when Gubun is "1"; otherwise the slot gets an empty value.
        LineStr = LineStr + hLeft(IIf(ldlR.Gubun = "1", ldlR.Stay, ""), 1)
        LineStr = LineStr + hLeft(IIf(ldlR.Gubun = "1", ldlR.EducationLevelCode, ""), 1)
        ' Val then Format "000" gives "120" for 120, "095" for 95, and "000" for a non-numeric
        ' value.
        LineStr = LineStr + hLeft(Format(Val(ldlR.BPHigh), "000"), 3)
        LineStr = LineStr + hLeft(Format(Val(ldlR.BPLow), "000"), 3)

        LineStr = LineStr + hLeft(ldlR.ComaCode, 1)

        ' The delirium, memory and K-MMSE items that follow are only filled when ComaCode is "0".
        LineStr = LineStr + hLeft(IIf(ldlR.ComaCode = "0", ldlR.DeliriumCode, ""), 1)

        LineStr = LineStr + hLeft(IIf(ldlR.ComaCode = "0", ldlR.ShortTermMemoryCode, ""), 1)

        LineStr = LineStr + hLeft(IIf(ldlR.ComaCode = "0", ldlR.DecisionMakingCode, ""), 1)

        LineStr = LineStr + hLeft(IIf(ldlR.ComaCode = "0", ldlR.MakeUnderstoodCode, ""), 1)

        LineStr = LineStr + hLeft(IIf(ldlR.ComaCode = "0", ldlR.VerbalExpressionCode, ""), 1)

        For index = 1 To 14
            LineStr = LineStr + hLeft(IIf(ldlR.ComaCode = "0", ldlR.BehaviorSymptomFrequencies(index), ""), 1)
        Next

        LineStr = LineStr + hLeft(IIf(ldlR.ComaCode = "0", ldlR.KmmseTestedCode, ""), 1)

        ' When the K-MMSE was tested under the coma gate, the score is written as two digits, e.g.
        ' 7 becomes "07". Otherwise "00" is written, and the test date becomes "00000000".
        LineStr = LineStr + hLeft(IIf(ldlR.ComaCode = "0" And ldlR.KmmseTestedCode = "1", Format(Val(ldlR.KmmseScore), "00"), "00"), 2)

        LineStr = LineStr + hLeft(IIf(ldlR.ComaCode = "0" And ldlR.KmmseTestedCode = "1", ldlR.KmmseTestDate, "00000000"), 8)

        For index = 1 To 10
            LineStr = LineStr + hLeft(ldlR.ActivityScores(index), 1)
        Next

        LineStr = LineStr + hLeft(ldlR.ActivityCode, 1)

        LineStr = LineStr + hLeft(ldlR.AdlImprovableCode, 1)
        LineStr = LineStr + hLeft(ldlR.AdlSlowButAbleCode, 1)
        LineStr = LineStr + hLeft(ldlR.AdlAmPmVariesCode, 1)

        LineStr = LineStr + hLeft(ldlR.BowelContinenceCode, 1)
        LineStr = LineStr + hLeft(ldlR.BladderContinenceCode, 1)

        For index = 1 To 8
            LineStr = LineStr + hLeft(ldlR.ContinenceAidFlags(index), 1)
        Next

        ' Disease flag 1 controls the glucose and HbA1c items that follow. Each of them is written
        ' only when this flag is "1", with the matching test code also required for the values and
        ' date.
        LineStr = LineStr + hLeft(ldlR.DiseaseFlags(1), 1)
        LineStr = LineStr + hLeft(IIf(ldlR.DiseaseFlags(1) = "1", ldlR.GlucoseTestCode, ""), 1)

        LineStr = LineStr + hLeft(IIf(ldlR.DiseaseFlags(1) = "1" And ldlR.GlucoseTestCode = "1", Format(Val(ldlR.FastingGlucose), "000"), "000"), 3)

        LineStr = LineStr + hLeft(IIf(ldlR.DiseaseFlags(1) = "1" And ldlR.GlucoseTestCode = "1", Format(Val(ldlR.PostprandialGlucose), "000"), "000"), 3)

        LineStr = LineStr + hLeft(IIf(ldlR.DiseaseFlags(1) = "1", ldlR.HbA1cTestCode, ""), 1)

        ' The HbA1c value is formatted with one decimal and the point removed: 6.5 gives "06.5"
        ' and then "065". 10.2 gives "102".
        LineStr = LineStr + hLeft(IIf(ldlR.DiseaseFlags(1) = "1" And ldlR.HbA1cTestCode = "1", Replace(Format(Val(ldlR.HbA1cValue), "00.0"), ".", ""), "000"), 3)

        LineStr = LineStr + hLeft(IIf(ldlR.DiseaseFlags(1) = "1" And ldlR.HbA1cTestCode = "1", ldlR.HbA1cTestDate, "00000000"), 8)

        ' Flags 2 to 23 are written in order, except that old-version lines skip flag 22.
        ' Old-version lines therefore have one character fewer here.
        For index = 2 To 23
            If Not isOldVer OrElse index <> 22 Then
                LineStr = LineStr + hLeft(ldlR.DiseaseFlags(index), 1)
            End If
        Next

        For index = 1 To 8
            LineStr = LineStr + hLeft(ldlR.NutritionDisorderFlags(index), 1)
        Next

        For index = 1 To 5
            LineStr = LineStr + hLeft(ldlR.HealthProblemFlags(index), 1)
        Next

        For index = 1 To 3
            LineStr = LineStr + hLeft(ldlR.PainScores(index), 1)
        Next
        LineStr = LineStr + hLeft(ldlR.FallPast30DaysCode, 1)
        LineStr = LineStr + hLeft(ldlR.Fall31To180DaysCode, 1)
        LineStr = LineStr + hLeft(ldlR.TerminalIllnessCode, 1)
        LineStr = LineStr + hLeft(ldlR.SwallowingDifficultyCode, 1)

        LineStr = LineStr + hLeft(ldlR.WeightMeasuredCode, 1)

        ' Weight keeps one decimal without the point, so 62.5 gives "062.5" and then "0625". When
        ' the weight was not measured, "0000" is written and the date becomes "00000000".
        LineStr = LineStr + hLeft(IIf(ldlR.WeightMeasuredCode = "1", Replace(Format(Val(ldlR.BodyWeight), "000.0"), ".", ""), "0000"), 4)

        LineStr = LineStr + hLeft(IIf(ldlR.WeightMeasuredCode = "1", ldlR.WeightMeasureDate, "00000000"), 8)

        LineStr = LineStr + hLeft(ldlR.WeightLossCode, 1)
        LineStr = LineStr + hLeft(ldlR.ParenteralNutritionCode, 1)

        LineStr = LineStr + hLeft(ldlR.TubeFeedingCode, 1)

        ' The calorie and fluid intake codes are written only when parenteral nutrition or tube
        ' feeding is "1". Otherwise each slot gets an empty value.
        LineStr = LineStr + hLeft(IIf(ldlR.ParenteralNutritionCode = "1" Or ldlR.TubeFeedingCode = "1", ldlR.CalorieIntakeCode, ""), 1)

        LineStr = LineStr + hLeft(IIf(ldlR.ParenteralNutritionCode = "1" Or ldlR.TubeFeedingCode = "1", ldlR.FluidIntakeCode, ""), 1)

        For index = 1 To 4
            ' Each pressure-ulcer count takes two digits, so 5 becomes "05".
            LineStr = LineStr + hLeft(Format(Val(ldlR.PressureUlcerCounts(index)), "00"), 2)
        Next
        ' Vascular ulcer counts use the same two-digit form as the pressure-ulcer counts.
        For index = 1 To 4
            LineStr = LineStr + hLeft(Format(Val(ldlR.VascularUlcerCounts(index)), "00"), 2)
        Next
        LineStr = LineStr + hLeft(ldlR.NewPressureUlcerCode, 1)
        ' Without a new pressure ulcer, the date slot is filled with "00000000".
        LineStr = LineStr + hLeft(IIf(ldlR.NewPressureUlcerCode = "1", ldlR.NewPressureUlcerDate, "00000000"), 8)

        LineStr = LineStr + hLeft(ldlR.PressureUlcerHistoryCode, 1)

        For index = 1 To 5
            LineStr = LineStr + hLeft(ldlR.OtherSkinProblemFlags(index), 1)
            ' Skin problem 2 is followed by its foot and other-site codes, or "0" for each when the item is
            ' not "1".
            If index = 2 Then
                LineStr = LineStr + hLeft(IIf(ldlR.OtherSkinProblemFlags(2) = "1", ldlR.OpenLesionFootCode, "0"), 1)
                LineStr = LineStr + hLeft(IIf(ldlR.OtherSkinProblemFlags(2) = "1", ldlR.OpenLesionNonFootCode, "0"), 1)
            End If
        Next

        For index = 1 To 7
            LineStr = LineStr + hLeft(ldlR.SkinTreatmentFlags(index), 1)
            ' Skin treatments 4 and 5 are each followed by two extra fields, with "0" written when
            ' the item is not "1".
            Select Case index
                Case 4
                    LineStr = LineStr + hLeft(IIf(ldlR.SkinTreatmentFlags(4) = "1", ldlR.UlcerDressingFootCode, "0"), 1)
                    LineStr = LineStr + hLeft(IIf(ldlR.SkinTreatmentFlags(4) = "1", ldlR.UlcerDressingNonFootCode, "0"), 1)
                Case 5
                    LineStr = LineStr + hLeft(IIf(ldlR.SkinTreatmentFlags(5) = "1", ldlR.OtherDressingFootCode, "0"), 1)
                    LineStr = LineStr + hLeft(IIf(ldlR.SkinTreatmentFlags(5) = "1", ldlR.OtherDressingNonFootCode, "0"), 1)
            End Select
        Next
        ' The injection frequency, the twelve special-treatment flags and the rehabilitation days
        ' follow the skin items in this order.
        LineStr = LineStr + hLeft(ldlR.InjectionFrequencyCode, 1)
        For index = 1 To 12
            LineStr = LineStr + hLeft(ldlR.SpecialTreatmentFlags(index), 1)
        Next
        LineStr = LineStr + hLeft(ldlR.RehabTherapyDays, 1)

        '공란
        LineStr = LineStr + hLeft("", 32)
        'DRG코드
        LineStr = LineStr + hLeft(LDRGCode, 3)
        '공란
        LineStr = LineStr + hLeft("", 5)

        ' The trailing blank filler, the DRG code (its first three characters) and a final blank
        ' have been appended by this point.
        rtnVal = LineStr

        ' The assembled line is returned by assigning it to the function name.
        LtcDRGMakingString = rtnVal
    End Function
End Module
End Namespace
