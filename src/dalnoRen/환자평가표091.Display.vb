' Fills the assessment form from one stored record. LtcDRGDisplay first remaps the flag arrays of
' older records on repeat loads so that they match the current item numbering. It then writes each
' field into option arrays, checkboxes, text boxes, spread cells and date inputs, and many
' follow-up controls are filled only when their gating code is set. It can also tick the change
' and end checkboxes and set the begin date on frmLtcDRG, depending on CompareLoad and nRepeat.
' Signatures are shown only when WSREC.Setup240 is "Y", and the ADL scores are finally passed to
' SetAdlTextBoxes.
Imports dalnoRen.modLtcDRG
Imports ComPublic.ComFunc
Imports cspModCommon.modCommon

Namespace dalnoRen
Partial Public Class 환자평가표091
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls, ILtcDrgFuns


    ''' <summary>
    ''' The migration block edits ldlR before any control is filled, so the controls show the
    ''' remapped positions. nRepeat turns the migration on and skips the end flag and the
    ''' signatures. CompareLoad leaves frmLtcDRG's change and end checkboxes alone. The method
    ''' returns True once everything has been written.
    ''' </summary>
    Public Overloads Function LtcDRGDisplay(ByVal ldlR As Structures.emrLtcDrgListRecord,
                                            Optional nRepeat As Boolean = False,
                                            Optional CompareLoad As Boolean = False) As Boolean Implements ILtcDrgFuns.LtcDRGDisplay

        ' Shared counter, reused by several loops below.
        Dim cnt As Integer

        ' Migration runs only on repeat loads of records older than "091". This string comparison
        ' works only for three-digit, zero-padded versions. Slot 4 of HealthProblemFlags and slot 9
        ' of SpecialTreatmentFlags are cleared before the shifts, so whatever was stored there is dropped,
        ' not moved.
        If nRepeat And Trim(ldlR.Version) < "091" Then
            '28. 일상생활 수행능력 중 옷입기 G1-4 바로 다음에 추가 - 번호 밀림
            ldlR.HealthProblemFlags(4) = 0
            '31. 의사결정능력 K1-9 바로 다음에 추가 - 번호 밀림
            ldlR.SpecialTreatmentFlags(9) = 0
            'H3_b 연동
            ldlR.TubeFeedingDoneCode = ldlR.TubeFeedingCode
            ' A flag moves only when its source is 1. If item 7 is 0, whatever item 8 already
            ' holds is kept.
            If ldlR.SkinTreatmentFlags(7) = 1 Then
                ldlR.SkinTreatmentFlags(8) = 1
                ldlR.SkinTreatmentFlags(7) = 0
            End If
            ' The shifts run in ascending order so that each source is read before the next step
            ' overwrites it. For example, with 10=1 and 11=1, the first step gives 9=1, 10=0, and
            ' the next gives 10=1, 11=0, ending at 9=1, 10=1, 11=0.
            If ldlR.SpecialTreatmentFlags(10) = 1 Then
                ldlR.SpecialTreatmentFlags(9) = 1
                ldlR.SpecialTreatmentFlags(10) = 0
            End If
            If ldlR.SpecialTreatmentFlags(11) = 1 Then
                ldlR.SpecialTreatmentFlags(10) = 1
                ldlR.SpecialTreatmentFlags(11) = 0
            End If
            If ldlR.SpecialTreatmentFlags(12) = 1 Then
                ldlR.SpecialTreatmentFlags(11) = 1
                ldlR.SpecialTreatmentFlags(12) = 0
            End If

            ' Unlike the version check above, Version is not trimmed here. Only an exact "090"
            ' takes the first branch, and every other older version falls to Case Else.
            Select Case ldlR.Version
                Case "090"
                    ' Copies the 090-specific fields into the fields that the controls read below.
                    ldlR.VoidingDiaryCode = ldlR.VoidingDiaryCode090
                    ldlR.CancerPainTreatmentCode = ldlR.PainReliefCode
                    ldlR.VentilatorPersonalCode = ldlR.VentilatorPersonalCode090
                    ldlR.VentilatorHospitalCode = ldlR.VentilatorHospitalCode090
                    '6. 주 질환 검사결과(최근12개월이내) – X-ray 심전도  추가(5)에 1 이면 G1_4 =1 처리후 G1_5=0
                    '7. 주 질환 검사결과(최근12개월이내) – ECHO 추가(5)에 1 이면 G1_5 =1 처리후 G1_6=0
                    '8. 주 질환 검사결과(최근12개월이내) – 심혈관조영 추가(5)에 1 이면 G1_6 =1 처리후 G1_7=0
                    If ldlR.HealthProblemFlags(5) = 1 Then
                        ' Slot 4 was cleared above, so it ends as 1 only when slot 5 was 1. The
                        ' steps for slots 5 to 6 and 6 to 7 again run in ascending order.
                        ldlR.HealthProblemFlags(4) = 1
                        ldlR.HealthProblemFlags(5) = 0
                    End If
                    If ldlR.HealthProblemFlags(6) = 1 Then
                        ldlR.HealthProblemFlags(5) = 1
                        ldlR.HealthProblemFlags(6) = 0
                    End If
                    If ldlR.HealthProblemFlags(7) = 1 Then
                        ldlR.HealthProblemFlags(6) = 1
                        ldlR.HealthProblemFlags(7) = 0

                    End If
                Case Else
                    ' Forces the code to 1 whatever was stored, so optA11(1) is selected later
                    ' when Gubun is "1".
                    ldlR.LtcGradeApplicationCode = 1
                    '19. 주 질환, 동반질환과 최근 12개월 이내 발생 상처명
                    '6. II 1. 상처 A14-1 앞에 A11=4 추가항목에 ‘바로눕기 및 자세변환설명’이 발생하였나요?
                    If ldlR.DiseaseFlags(23) = 1 Then
                        ' Moves disease item 23 to the new position 28, which the 1–28 loop in F1
                        ' displays.
                        ldlR.DiseaseFlags(28) = 1
                        ldlR.DiseaseFlags(23) = 0
                    End If
                    '7. II 1. 상처 A14-1 앞에 A11=4 추가항목에 ‘통증을 관리하는문제’가 발생하였나요?
                    If ldlR.HealthProblemFlags(5) = 1 Then
                        ' This shift moves upward. A set slot 6 is not cleared when slot 5 is 0.
                        ldlR.HealthProblemFlags(6) = 1
                        ldlR.HealthProblemFlags(5) = 0
                    End If
            End Select

        End If
        ' Only a normal load of a record marked as changed touches the parent form. A comparison
        ' load never does.
        If CompareLoad = False AndAlso Trim(ldlR.Change) = "1" Then
            '2021-08-06:frmLtcDRG 변경사항에 check
            If frmLtcDRG IsNot Nothing Then
                frmLtcDRG.chkChange.Checked = True
                ' Val turns the digit string into a number, and the mask inserts the hyphens, so
                ' 12345678 becomes "1234-56-78".
                frmLtcDRG.dtiBeginYmd.Value = Format(Val(ldlR.Beginymd), "0000-00-00")
            End If
        End If

        '평가자
        txtDoctor.Text = ldlR.doctorName
        txtNurse.Text = ldlR.Tester

        '지정평가구분
        optA5(Val(ldlR.Gubun)).Checked = True

        ' Gubun "1" gates A7, A8 and, further down, A10 to A14. optA5 is indexed by Val(Gubun), so
        ' Gubun must be a valid index into that array.
        If Trim(ldlR.Gubun) = "1" Then

            '평가대상자격
            optA7(Val(ldlR.Stay)).Checked = True

            '경력지노인
            optA8(Val(ldlR.EducationLevelCode)).Checked = True
        End If

        '혈압
        txtA9H.Text = ldlR.BPHigh
        txtA9L.Text = ldlR.BPLow

        '혈색
        If Trim(ldlR.Gubun) = "1" Then
            ' The stored flag values are used directly as option-array indexes.
            optA10a(ldlR.HealthHabitFlags(1)).Checked = True
            optA10b(ldlR.HealthHabitFlags(2)).Checked = True
            optA10c(ldlR.HealthHabitFlags(3)).Checked = True
            optA10d(ldlR.HealthHabitFlags(4)).Checked = True

            '32. 욕창
            optA11(ldlR.LtcGradeApplicationCode).Checked = True
            ' Only code "5" shows the A12 grade and the eight service checkboxes.
            Select Case Trim(ldlR.LtcGradeApplicationCode)
                Case "5"
                    optA12a(ldlR.LtcGradeCode).Checked = True
                    For cnt = 1 To 8
                        If ldlR.LtcServiceFlags(cnt) = 1 Then chkA12b(cnt).Checked = True
                    Next
            End Select

            ' Codes 2 and 4 select optA13_1 only when the intent code is 1. Otherwise no A13
            ' option is set.
            Select Case Trim(ldlR.LtcGradeApplicationCode)
                '1 :상처없음, 3:기타 
                Case "2", "4"
                    If ldlR.LtcServiceIntentCode = 1 Then
                        optA13_1.Checked = True
                    End If
            End Select

            '옷입기
            If ldlR.SocialScreeningFlags(1) = 1 Then
                ' When item 1 is set, A14a is checked and items b to g are left unselected.
                chkA14_a.Checked = True
            End If

            If ldlR.SocialScreeningFlags(1) <> 1 Then
                ' Flags 2 to 7 pick the options for b to g.
                optA14b(ldlR.SocialScreeningFlags(2)).Checked = True
                optA14c(ldlR.SocialScreeningFlags(3)).Checked = True
                optA14d(ldlR.SocialScreeningFlags(4)).Checked = True
                optA14e(ldlR.SocialScreeningFlags(5)).Checked = True
                optA14f(ldlR.SocialScreeningFlags(6)).Checked = True
                optA14g(ldlR.SocialScreeningFlags(7)).Checked = True
            End If
        End If

        '일상생활
        If ldlR.ComaCode = 1 Then
            ' ComaCode 1 marks B1 only. The B2 to C7 block below needs 0.
            optB1_1.Checked = True
        End If

        ' ComaCode 1 selects B1 and skips B2–C7. Any value other than 0 or 1 leaves both
        ' untouched.
        If ldlR.ComaCode = 0 Then

            'B2.
            optB2(Val(ldlR.DeliriumCode)).Checked = True

            'C1.
            optC1(Val(ldlR.ShortTermMemoryCode)).Checked = True

            'C2. TLAQ
            optC2(Val(ldlR.DecisionMakingCode)).Checked = True

            'C3. SAQ
            optC3(Val(ldlR.MakeUnderstoodCode)).Checked = True

            'C4
            optC4(Val(ldlR.VerbalExpressionCode)).Checked = True

            'C5
            For cnt = 1 To UBound(ldlR.BehaviorSymptomFrequencies)
                ' Frequency values 1–3 map to columns 2–4, and 0 or any other value maps to column
                ' 1. Array index cnt goes to row cnt-1, so frequency 2 at index 3 sets row 2,
                ' column 3. Only the chosen cell is set to True, and nothing is cleared.
                Dim col As Integer

                Select Case ldlR.BehaviorSymptomFrequencies(cnt)
                    Case 1
                        col = 2
                    Case 2
                        col = 3
                    Case 3
                        col = 4
                    Case Else
                        col = 1
                End Select
                sprC5.Sheets(0).Cells(cnt - 1, col).Value = True


            Next

            'C6
            optC6a(Val(ldlR.KmmseTestedCode)).Checked = True
            ' Here the tested code is compared with the string "1", while C7 compares with the
            ' number 1.
            If ldlR.KmmseTestedCode = "1" Then
                txtC6b_1.Text = ldlR.KmmseScore
                dtiC6b_2.Text = Set_Date(ldlR.KmmseTestDate)
            End If

            'C7
            optC7a(ldlR.CdrTestedCode).Checked = True
            ' The score and date are loaded only when the test was done.
            If ldlR.CdrTestedCode = 1 Then
                txtC7b_1.Text = ldlR.CdrScore
                dtiC7b_2.Text = Set_Date(ldlR.CdrTestDate)
            End If

            ' Handles GDS the same way as CDR.
            optC7c(ldlR.GdsTestedCode).Checked = True
            If ldlR.GdsTestedCode = 1 Then
                txtC7d_1.Text = ldlR.GdsScore
                dtiC7d_2.Text = Set_Date(ldlR.GdsTestDate)
            End If
        End If

        'D:
        For cnt = 1 To UBound(ldlR.ActivityScores)
            Dim col As Integer

            ' Scores 1–4 map to columns 2–5 and score 8 maps to column 6. Any other value,
            ' including 0, maps to column 1. For example, score 8 at index 1 sets row 0, column 6.
            Select Case ldlR.ActivityScores(cnt)
                Case 1
                    col = 2
                Case 2
                    col = 3
                Case 3
                    col = 4
                Case 4
                    col = 5
                Case 8
                    col = 6
                Case Else
                    col = 1
            End Select
            DetailSpread.Sheets(0).Cells(cnt - 1, col).Value = True
        Next

        'D11.
        optD11(ldlR.ActivityCode).Checked = True

        'E1.
        optE1(ldlR.BowelContinenceCode).Checked = True

        'E2.
        optE2(ldlR.BladderContinenceCode).Checked = True

        'E3.
        For cnt = 1 To 8
            ' Items 1 to 8 of E3 are shown.
            If ldlR.ContinenceAidFlags(cnt) = 1 Then chkE3(cnt).Checked = True
        Next

        ' The catheter date is loaded only when item 7 is set.
        If ldlR.ContinenceAidFlags(7) = 1 Then
            SectionE3DateInput1.Text = Set_Date(ldlR.CatheterInsertDate)
        End If

        'E4
        optE4a(ldlR.VoidingDiaryCode).Checked = True
        ' The day count is loaded whatever the diary code is.
        E4bIntegerInput.Value = ldlR.VoidingDiaryDays

        'F1.
        For cnt = 1 To 28
            ' Items 1 to 28 are shown, which includes position 28 filled by the migration.
            If ldlR.DiseaseFlags(cnt) = 1 Then chkF1(cnt).Checked = True
        Next

        ' Item 1 unlocks the glucose and HbA1c fields. Their values are loaded only when the
        ' matching test code is 1.
        If ldlR.DiseaseFlags(1) = 1 Then
            optF1a1a(Val(ldlR.GlucoseTestCode)).Checked = True
            If ldlR.GlucoseTestCode = 1 Then
                txtF1a1b_1.Text = ldlR.FastingGlucose
                txtF1a1b_2.Text = ldlR.PostprandialGlucose
            End If

            optF1a2a(Val(ldlR.HbA1cTestCode)).Checked = True
            If ldlR.HbA1cTestCode = 1 Then txtF1a2b_1.Text = ldlR.HbA1cValue
            If ldlR.HbA1cTestCode = 1 Then SectionF1DateInput2.Text = Set_Date(ldlR.HbA1cTestDate)
        End If

        'F2.
        For cnt = 1 To 8
            ' Items 1 to 8 of F2 are shown.
            If ldlR.NutritionDisorderFlags(cnt) = 1 Then chkF2(cnt).Checked = True
        Next cnt

        'G1 건강상태
        For cnt = 1 To 6
            ' Only items 1 to 6 are shown. Slot 7, which the 090 migration clears, is not
            ' displayed.
            If ldlR.HealthProblemFlags(cnt) = 1 Then chkG1(cnt).Checked = True
        Next cnt

        ' Temperature, workup and fever days are loaded only when item 1 is set.
        If ldlR.HealthProblemFlags(1) = 1 Then
            txtG1a_1.Text = ldlR.BodyTemperature
            optG1a2(ldlR.FeverWorkupCode).Checked = True
            G1aIntegerInput.Value = ldlR.FeverDays
        End If

        'G2
        optG2a(ldlR.PainFrequencyCode).Checked = True
        ' Pain frequency codes 1 and 2 show the pain scales and both treatment options. Any other
        ' code leaves them empty.
        Select Case ldlR.PainFrequencyCode
            Case 1, 2

                txtG2b_1.Text = ldlR.VasCode
                txtG2b_2.Text = ldlR.NrsCode
                txtG2b_3.Text = ldlR.FpsCode

                optG2c1(ldlR.PainTreatmentCode).Checked = True
                ' For 090 records, this field holds the value copied from PainReliefCode.
                optG2c2(ldlR.CancerPainTreatmentCode).Checked = True

        End Select

        'G3
        optG3a(ldlR.FallPast30DaysCode).Checked = True
        ' The two fall periods are selected independently.
        optG3b(ldlR.Fall31To180DaysCode).Checked = True

        'G4
        optG4(ldlR.TerminalIllnessCode).Checked = True

        'H1
        optH1(ldlR.SwallowingDifficultyCode).Checked = True

        'H21
        optH21a(ldlR.WeightMeasuredCode).Checked = True
        ' The weight and its date are loaded only when weight was measured.
        If ldlR.WeightMeasuredCode = 1 Then
            txtH21b_1.Text = ldlR.BodyWeight
            H21bDateTimeInput.Text = Set_Date(ldlR.WeightMeasureDate)
        End If

        'H22
        optH22(ldlR.WeightLossCode).Checked = True

        'H23
        optH23a(ldlR.HeightMeasuredCode).Checked = True
        ' Handles height the same way as weight.
        If ldlR.HeightMeasuredCode = 1 Then
            txtH23b_1.Text = ldlR.BodyHeight
            H23bDateTimeInput.Text = Set_Date(ldlR.HeightMeasureDate)
        End If
        'H3
        optH3a(ldlR.ParenteralNutritionCode).Checked = True
        ' For pre-091 records, this value was copied from TubeFeedingCode during the migration.
        optH3b1(ldlR.TubeFeedingDoneCode).Checked = True
        H3bInput.Value = ldlR.TubeFeedingDays

        ' H4 intake options are shown when either nutrition route is 1.
        If ldlR.ParenteralNutritionCode = 1 Or ldlR.TubeFeedingDoneCode = 1 Then
            optH4a(Val(ldlR.CalorieIntakeCode)).Checked = True
            optH4b(Val(ldlR.FluidIntakeCode)).Checked = True
        End If

        'I1
        For cnt = 0 To 1
            ' Row 0 comes from PressureUlcerCounts and row 1 from VascularUlcerCounts. Columns 1–4 take indices
            ' 1–4, and index 0 is ignored.
            Dim rows As Integer()() = {ldlR.PressureUlcerCounts, ldlR.VascularUlcerCounts}
            For i As Integer = 1 To 4
                ' Each ulcer count is written straight into the spread cell without conversion.
                sprI1.Sheets(0).Cells(cnt, i).Value = rows(cnt)(i)
            Next
        Next
        'I2
        optI2a(ldlR.NewPressureUlcerCode).Checked = True
        ' The onset date is loaded only for code 1.
        If ldlR.NewPressureUlcerCode = 1 Then
            dtiI2b.Text = Set_Date(ldlR.NewPressureUlcerDate)
        End If

        'I3
        optI3(ldlR.PressureUlcerHistoryCode).Checked = True

        'I4
        For idx As Integer = 1 To 5
            ' Items 1 to 5 of I4 are shown.
            If ldlR.OtherSkinProblemFlags(idx) = 1 Then
                chkI4(idx).Checked = True
            End If
        Next

        'I5
        For idx As Integer = 1 To 8
            ' Items 1 to 8 of I5 are shown. Slot 8 may hold the migrated old item 7.
            If ldlR.SkinTreatmentFlags(idx) = 1 Then
                chkI5(idx).Checked = True
            End If
        Next
        '진전되는 동작
        If ldlR.SkinTreatmentFlags(4) = 1 Then
            ' IIf returns an Object, which is converted to Boolean for Checked. The foot and
            ' non-foot boxes are set only when item 4 is set.
            chkI5d_1.Checked = IIf(ldlR.UlcerDressingFootCode = 1, True, False)
            chkI5d_2.Checked = IIf(ldlR.UlcerDressingNonFootCode = 1, True, False)
        End If
        '보조기구
        If ldlR.SkinTreatmentFlags(5) = 1 Then
            ' Handles item 5 the same way as item 4.
            chkI5e_1.Checked = IIf(ldlR.OtherDressingFootCode = 1, True, False)
            chkI5e_2.Checked = IIf(ldlR.OtherDressingNonFootCode = 1, True, False)
        End If

        'J1
        optJ1(ldlR.InjectionFrequencyCode).Checked = True
        'J2
        optJ2(ldlR.BpsdMedicationCode).Checked = True
        'J3
        optJ3(ldlR.DementiaMedicationCode).Checked = True
        'J4
        optJ4(ldlR.MedicationCountCode).Checked = True

        'K1
        For idx As Integer = 1 To 11
            ' Only items 1–11 are shown, so SpecialTreatmentFlags(12) is never displayed. K1a's count is
            ' loaded only when item 1 is set.
            If ldlR.SpecialTreatmentFlags(idx) = 1 Then
                ' The IV day count belongs to item 1 only.
                If idx = 1 Then
                    K1aIntegerInput.Value = ldlR.IvMedicationDays
                End If
                chkK1(idx).Checked = True
            End If
        Next
        ' Saturation and oxygen days are loaded only when item 5 is set.
        If ldlR.SpecialTreatmentFlags(5) = 1 Then
            txtK1e_1.Text = ldlR.OxygenSaturation
            txtK1e_2.Text = ldlR.OxygenDays
        End If
        ' For pre-091 records, item 9 holds what was stored as item 10. The ventilator codes
        ' copied for 090 are read here.
        If ldlR.SpecialTreatmentFlags(9) = 1 Then
            optK1i1(ldlR.VentilatorPersonalCode).Checked = True
            optK1i2(ldlR.VentilatorHospitalCode).Checked = True
        End If
        ' The rehab day count is loaded with no gating code.
        txtK2.Text = ldlR.RehabTherapyDays

        '전과정 종료
        If CompareLoad = False AndAlso nRepeat = False Then
            ' Only a first, non-comparison load ticks the parent's end checkbox. Repeat and
            ' comparison loads leave it as it is.
            If Trim(ldlR.Etc6) = "1" And Not frmLtcDRG Is Nothing Then frmLtcDRG.chkEnd.Checked = True
        End If
        ' The note text is always loaded from Etc8.
        txtChamgo.Text = ldlR.Etc8


        'EMR 전자서명 부분
        If UCase(WSREC.Setup240) = "Y" And nRepeat = False Then
            ' The nurse sign value goes into the text box's Tag. Each image and its Tag are set
            ' only when that image is present.
            txtNurse.Tag = ldlR.nurSign
            If ldlR.img_inSign IsNot Nothing Then
                picNurseSign.Image = ldlR.img_inSign
                picNurseSign.Tag = ldlR.inSign
            End If
            If ldlR.img_docSign IsNot Nothing Then
                picDoctorSign.Image = ldlR.img_docSign
                picDoctorSign.Tag = ldlR.docSign
            End If
        End If

        ' Receives the same scores that were drawn into DetailSpread above.
        SetAdlTextBoxes(ldlR.ActivityScores)
        ' Reached once every control has been filled. No path returns False.
        Return True
    End Function

End Class
End Namespace
