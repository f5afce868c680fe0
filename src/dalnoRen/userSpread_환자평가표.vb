' Fills one sheet of a FarPoint spreadsheet form with a single patient assessment record.
' DataSetting picks the sheet by the record's Version. It then sends each field through two local
' setters that find a cell by its tag and write to it. Most answers become tick marks ("▣" or "√")
' in a cell whose tag joins the item name with the answer code. Free values such as scores, dates
' and names are written as text. Which sections are filled depends on Gubun, ComaCode and Version.
Imports cspModCommon

Namespace dalnoRen
Partial Public Class userSpread_환자평가표
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' DataSetting reaches the sheets through FpSpread1.Sheets using the record's Version. It does
    ''' not use the three sheet fields below.
    ''' </summary>
    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpread1_Sheet2 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpread1_Sheet3 As FarPoint.Win.Spread.SheetView

    ''' <summary>
    ''' Only writes values and never clears a cell, so cells that this record does not touch keep
    ''' whatever they held before. The sheet is chosen by ldlR.Version, and that same string later
    ''' switches the 090/091/092 layout branches.
    ''' </summary>
    Friend Sub DataSetting(ldlR As Structures.emrLtcDrgListRecord)
        With FpSpread1.Sheets(ldlR.Version)
            ' Searches the whole sheet for the tag, because a Nothing start cell means the search
            ' begins at the top. An unknown tag is skipped silently, so an answer code with no
            ' matching cell on the form (for example "A5_9") writes nothing and raises no error.
            Dim oSet As New CellValueSetter(Of String, String)(Sub(CellTag As String, CellValue As String)
                                                                   Dim rCell As FarPoint.Win.Spread.Cell = .GetCellFromTag(Nothing, CellTag)
                                                                   If rCell Is Nothing = False Then rCell.Value = CellValue
                                                               End Sub)
            ' One Tile-style image cell type is shared by both signature cells.
            Dim TcType As New FarPoint.Win.Spread.CellType.ImageCellType With {
                .Style = FarPoint.Win.RenderStyle.Tile
            }
            Dim iCnt, jCnt As Integer
            ' Index 0 is Nothing, so loop counters starting at 1 map to "a". The 28 entries cover
            ' the F1 loop, where item 27 gives "aa" and item 28 gives "ab".
            Dim listTag As String() = {Nothing, "a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o", "p", "q", "r", "s", "t", "u", "v", "w", "x", "y", "z", "aa", "ab"}

            Dim ImgSet As New CellValueSetter(Of String, Image)(Sub(CellTag As String, CellValue As Image)
                                                                    Dim rCell As FarPoint.Win.Spread.Cell = .GetCellFromTag(Nothing, CellTag)
                                                                    If rCell Is Nothing = False Then
                                                                        rCell.CellType = TcType
                                                                        rCell.Value = CellValue
                                                                    End If
                                                                End Sub)

            With ldlR
                oSet("차트번호", .Chart & "-" & .Yuhyung)
                ' Splits the room field by position: characters 1–3, 4–7 and 8–9 are joined with
                ' slashes, so "ABCDEFGHI" becomes "ABC/DEFG/HI".
                oSet("병실", Strings.Left(.Byungsil, 3) & "/" & Mid(.Byungsil, 4, 4) & "/" & Mid(.Byungsil, 8, 2))
                oSet("환자성명", .Suname)
                ' Only the first seven characters are passed to the mask, so later digits never
                ' reach the cell.
                oSet("주민등록번호", modCommon.sFormat(Strings.Left(.Jumin, 7), "000000-0******"))
                ' Val turns an eight-digit yyyymmdd string into a number. The eight zeros in the
                ' pattern then split it into 4, 2 and 2 digits for year, month and day.
                oSet("입원일", Format(Val(.Ibymd), "0000년 00월 00일"))
                oSet("요양개시일", Format(Val(.Startymd), "0000년 00월 00일"))
                oSet("작성일", Format(Val(.Ymd), "0000년 00월 00일"))
                ' Val strips leading zeros from the code, so "01" and "1" both produce the tag
                ' "A5_1".
                oSet("A5_" & Val(.Gubun), "▣")
                ' Items A6–A8 and A10–A14 are filled only when Gubun is exactly the string "1".
                If .Gubun = "1" Then
                    oSet("A6", Format(Val(.Ymd), "0000년 00월 00일"))
                    oSet("A7_" & Val(.Stay), "▣")
                    oSet("A8_" & Val(.EducationLevelCode), "▣")
                End If
                oSet("A9_H", CStr(.BPHigh))
                oSet("A9_L", CStr(.BPLow))
                If .Gubun = "1" Then
                    ' These flag values are added to the tag as they are, without Val, so the cell
                    ' must be tagged with that exact text.
                    oSet("A10a_" & (.HealthHabitFlags(1)), "▣")
                    oSet("A10b_" & (.HealthHabitFlags(2)), "▣")
                    oSet("A10c_" & (.HealthHabitFlags(3)), "▣")
                    oSet("A10d_" & (.HealthHabitFlags(4)), "▣")
                    oSet("A11_" & CStr(.LtcGradeApplicationCode), "▣")
                    ' Sub-items A12 are filled only for application code 5, and only services
                    ' whose flag equals 1 are ticked.
                    If .LtcGradeApplicationCode = 5 Then
                        oSet("A12a_" & CStr(.LtcGradeCode), "▣")
                        For iCnt = 1 To 8
                            If .LtcServiceFlags(iCnt) = 1 Then oSet("A12b_" & CStr(iCnt), "▣")
                        Next
                    End If
                    If (.LtcGradeApplicationCode = 2) Or (.LtcGradeApplicationCode = 4) Then oSet("A13_" & (.LtcServiceIntentCode), "▣")

                    oSet("A14a_" & CStr(.SocialScreeningFlags(1)), "▣")
                    ' The item details show only when the first flag is 0. Item 1 rewrites A14a
                    ' with the same value.
                    If .SocialScreeningFlags(1) = 0 Then
                        For iCnt = 1 To 7
                            oSet("A14" & listTag(iCnt) & "_" & CStr(.SocialScreeningFlags(iCnt)), "▣")
                        Next
                    End If
                End If
                oSet("B1_" & (.ComaCode), "▣")
                oSet("B2_" & (.DeliriumCode), "▣")

                ' Section C is left blank when ComaCode is "1".
                If .ComaCode <> "1" Then
                    oSet("C1_" & CStr(Val(.ShortTermMemoryCode)), "▣")
                    oSet("C2_" & CStr(Val(.DecisionMakingCode)), "▣")
                    oSet("C3_" & CStr(Val(.MakeUnderstoodCode)), "▣")
                    oSet("C4_" & CStr(Val(.VerbalExpressionCode)), "▣")
                    For iCnt = 1 To 14
                        ' Unlike the box items, these use "√" with the frequency as the suffix:
                        ' item 3 with frequency 2 ticks "C5c_2".
                        oSet("C5" & listTag(iCnt) & "_" & .BehaviorSymptomFrequencies(iCnt), "√")
                    Next
                    oSet("C6a_" & CStr(Val(.KmmseTestedCode)), "▣")
                    oSet("C6b_1", CStr(.KmmseScore))
                    ' Empty dates are skipped so no all-zero date is printed. The same applies to
                    ' every later "<> """ check before Format.
                    If .KmmseTestDate <> "" Then oSet("C6b_2", Format(Val(.KmmseTestDate), "0000년 00월 00일"))
                    oSet("C7a_" & CStr(Val(.CdrTestedCode)), "▣")
                    oSet("C7b_1", CStr(.CdrScore))
                    If .CdrTestDate <> "" Then oSet("C7b_2", Format(Val(.CdrTestDate), "0000년 00월 00일"))
                    oSet("C7c_" & CStr(Val(.GdsTestedCode)), "▣")
                    oSet("C7d_1", CStr(.GdsScore))
                    If .GdsTestDate <> "" Then oSet("C7d_2", Format(Val(.GdsTestDate), "0000년 00월 00일"))
                End If

                ' Each of the ten activities gets one tick, tagged with its number and score, so
                ' activity 4 scored 3 ticks "D4_3".
                For iCnt = 1 To 10
                    oSet("D" & CStr(iCnt) & "_" & CStr(.ActivityScores(iCnt)), "√")
                Next
                oSet("D11_" & (.ActivityCode), "▣")
                oSet("E1_" & (.BowelContinenceCode), "▣")
                oSet("E2_" & (.BladderContinenceCode), "▣")
                ' Item 7 ("g") is the only continence aid that carries extra date fields, and they
                ' are filled only when its flag is 1.
                For iCnt = 1 To 8
                    If .ContinenceAidFlags(iCnt) = 1 Then
                        oSet("E3_" & listTag(iCnt), "▣")
                        If iCnt = 7 Then
                            ' Versions from "092" on store up to ten date pairs plus a day count
                            ' for item 7. Older ones store one date.
                            If Trim(.Version) >= "092" Then
                                For jCnt = 1 To 10
                                    ' jCnt picks the row, and the final 1 or 2 marks the insert or
                                    ' remove date. The third pair, for example, goes to "E3_g_3_1"
                                    ' and "E3_g_3_2".
                                    If Trim(.CatheterInsertDates(jCnt)) <> "" Then oSet("E3_g_" & jCnt & "_1", Format(Val(.CatheterInsertDates(jCnt)), "0000-00-00"))
                                    If Trim(.CatheterRemoveDates(jCnt)) <> "" Then oSet("E3_g_" & jCnt & "_2", Format(Val(.CatheterRemoveDates(jCnt)), "0000-00-00"))
                                Next
                                ' Format pads the count to two digits, so 5 prints "05". Zero or
                                ' negative counts leave the cell blank.
                                If .CatheterOtherDays > 0 Then oSet("E3_g_11", Format(.CatheterOtherDays, "00"))
                            Else
                                If .CatheterInsertDate <> "" Then oSet("E3g_1", Format(Val(.CatheterInsertDate), "0000년 00월 00일"))
                            End If
                        End If
                    End If
                Next
                ' From version "091" on, the voiding diary is a yes/no code plus a day count.
                ' Older versions use one combined code field.
                If .Version >= "091" Then

                    oSet("E4a_" & (.VoidingDiaryCode), "▣")
                    If .VoidingDiaryCode = 1 Then
                        oSet("E4_b", CStr(.VoidingDiaryDays))
                    End If
                Else
                    oSet("E4_" & (.VoidingDiaryCode090), "▣")
                End If

                ' The blood sugar fields are written whenever the loop reaches item 1, whether or
                ' not DiseaseFlags(1) is set.
                For iCnt = 1 To 28
                    If .DiseaseFlags(iCnt) = 1 Then oSet("F1_" & listTag(iCnt), "▣")
                    If iCnt = 1 Then
                        oSet("F1a1a_" & CStr(Val(.GlucoseTestCode)), "▣")
                        oSet("F1a1b_1", CStr(.FastingGlucose))
                        oSet("F1a1b_2", CStr(.PostprandialGlucose))
                        oSet("F1a2a_" & CStr(Val(.HbA1cTestCode)), "▣")
                        oSet("F1a2b_1", CStr(.HbA1cValue))
                        If .HbA1cTestDate <> "" Then oSet("F1a2b_2", Format(Val(.HbA1cTestDate), "0000년 00월 00일"))
                    End If
                Next

                For iCnt = 1 To 8
                    If .NutritionDisorderFlags(iCnt) = 1 Then oSet("F2_" & listTag(iCnt), "▣")
                Next

                ' As with F1, the temperature and fever fields are written on pass 1 regardless of
                ' G1 flag 1. The fever day count exists only from "091".
                For iCnt = 1 To 7
                    If .HealthProblemFlags(iCnt) = 1 Then oSet("G1_" & listTag(iCnt), "▣")
                    If iCnt = 1 Then
                        oSet("G1a1", CStr(.BodyTemperature))
                        oSet("G1a2_" & CStr(Val(.FeverWorkupCode)), "▣")
                        If .Version >= "091" Then oSet("G1a_3", CStr(.FeverDays))
                    End If
                Next

                oSet("G2a_" & CStr(.PainFrequencyCode), "▣")
                oSet("G2b_1", CStr(.VasCode))
                oSet("G2b_2", CStr(.NrsCode))
                oSet("G2b_3", CStr(.FpsCode))

                ' From "091", pain relief splits into general and cancer pain treatment codes.
                ' Older sheets have one G2c code.
                If .Version >= "091" Then
                    oSet("G2c1_" & CStr(.PainTreatmentCode), "▣")
                    oSet("G2c2_" & CStr(.CancerPainTreatmentCode), "▣")
                Else
                    oSet("G2c_" & CStr(.PainReliefCode), "▣")
                End If

                oSet("G3a_" & CStr(.FallPast30DaysCode), "▣")
                oSet("G3b_" & CStr(.Fall31To180DaysCode), "▣")
                oSet("G4_" & CStr(.TerminalIllnessCode), "▣")

                oSet("H1_" & CStr(.SwallowingDifficultyCode), "▣")
                oSet("H21a_" & CStr(.WeightMeasuredCode), "▣")
                oSet("H21b_1", CStr(.BodyWeight))
                If .WeightMeasureDate <> "" Then oSet("H21b_2", Format(Val(.WeightMeasureDate), "0000년 00월 00일"))
                oSet("H22_" & CStr(.WeightLossCode), "▣")
                oSet("H23a_" & CStr(.HeightMeasuredCode), "▣")
                oSet("H23b_1", CStr(.BodyHeight))
                If .HeightMeasureDate <> "" Then oSet("H23b_2", Format(Val(.HeightMeasureDate), "0000년 00월 00일"))
                oSet("H3a_" & CStr(.ParenteralNutritionCode), "▣")
                ' From "091", tube feeding is a done code with a day count shown only when the
                ' code is 1. Older sheets use a single H3b code.
                If .Version >= "091" Then
                    oSet("H3b1_" & CStr(.TubeFeedingDoneCode), "▣")
                    If .TubeFeedingDoneCode = 1 Then oSet("H3b_2", CStr(.TubeFeedingDays))
                Else
                    oSet("H3b_" & CStr(.TubeFeedingCode), "▣")
                End If
                oSet("H4a_" & .CalorieIntakeCode, "▣")
                oSet("H4b_" & .FluidIntakeCode, "▣")
                For iCnt = 1 To 4
                    ' The ulcer counts are written as text rather than as ticks.
                    oSet("I1a_" & CStr(iCnt), CStr(.PressureUlcerCounts(iCnt)))
                    oSet("I1b_" & CStr(iCnt), CStr(.VascularUlcerCounts(iCnt)))
                Next
                oSet("I2a_" & .NewPressureUlcerCode, "▣")
                If .NewPressureUlcerDate <> "" Then oSet("I2b", Format(Val(.NewPressureUlcerDate), "0000년 00월 00일"))
                oSet("I3_" & .PressureUlcerHistoryCode, "▣")
                For iCnt = 1 To 5
                    If .OtherSkinProblemFlags(iCnt) = 1 Then oSet("I4_" & listTag(iCnt), "▣")
                Next

                ' The foot and non-foot sub-ticks for dressings (items 4 and 5) depend only on
                ' their own codes, not on the item's main flag.
                For iCnt = 1 To 8
                    If .SkinTreatmentFlags(iCnt) = 1 Then oSet("I5_" & listTag(iCnt), "▣")
                    If iCnt = 4 Then
                        If .UlcerDressingFootCode = 1 Then oSet("I5d_1", "▣")
                        If .UlcerDressingNonFootCode = 1 Then oSet("I5d_2", "▣")
                    End If
                    If iCnt = 5 Then
                        If .OtherDressingFootCode = 1 Then oSet("I5e_1", "▣")
                        If .OtherDressingNonFootCode = 1 Then oSet("I5e_2", "▣")
                    End If
                Next
                oSet("J1_" & .InjectionFrequencyCode, "▣")
                oSet("J2_" & .BpsdMedicationCode, "▣")
                oSet("J3_" & .DementiaMedicationCode, "▣")
                oSet("J4_" & .MedicationCountCode, "▣")

                ' When the version is "091" or later, every flagged treatment writes
                ' IvMedicationDays to the same cell "K1a_1". The result is the same whichever item
                ' triggers it.
                For iCnt = 1 To 12
                    If .SpecialTreatmentFlags(iCnt) = 1 Then
                        oSet("K1_" & listTag(iCnt), "▣")
                        If .Version >= "091" Then oSet("K1a_1", CStr(.IvMedicationDays))
                    End If
                    ' The oxygen values are written on pass 5 regardless of whether that treatment
                    ' is flagged.
                    If iCnt = 5 Then
                        oSet("K1e_1", CStr(.OxygenSaturation))
                        oSet("K1e_2", CStr(.OxygenDays))
                    End If
                    ' The ventilator sub-boxes belong to item 9 from "091" on and to item 10 on
                    ' older sheets, each reading its own pair of fields.
                    If .Version >= "091" Then
                        If iCnt = 9 Then
                            If .VentilatorPersonalCode = 1 Then oSet("K1i_1", "▣")
                            If .VentilatorHospitalCode = 1 Then oSet("K1i_2", "▣")
                        End If
                    Else
                        If iCnt = 10 Then
                            If .VentilatorPersonalCode090 = 1 Then oSet("K1j_1", "▣")
                            If .VentilatorHospitalCode090 = 1 Then oSet("K1j_2", "▣")
                        End If
                    End If

                Next
                oSet("K2", CStr(.RehabTherapyDays))

                oSet("의사", .doctorName)
                ' ImgSet changes the cell to an image cell before setting its value. Without a
                ' signature, the cell keeps its existing type and content.
                If .img_docSign Is Nothing = False Then ImgSet("의사사인", .img_docSign)
                oSet("간호사", .Tester)
                If .img_inSign Is Nothing = False Then ImgSet("간호사사인", .img_inSign)
            End With
        End With
    End Sub
End Class
End Namespace
