' Fills the assessment form's option buttons, check boxes, text boxes and spread cells from one
' emrLtcDrgListRecord, and checks one pair of catheter insertion and removal dates against an
' allowed period. When nRepeat is set and the record's Version sorts below "091", LtcDRGDisplay
' first moves flag and code values in the record to newer positions, then writes sections A to K
' into the controls, filling dependent fields only when the flag or code that enables them is set.
' When CompareLoad is False it also updates chkChange, dtiBeginYmd and chkEnd on _mainForm if that
' host is present. Signature images load only when WSREC.Setup240 is "Y" and nRepeat is False.
' E3GCheck returns False to stop on a bad or refused date, sets goNext when both dates are blank,
' and reports through over14Day whether the period exceeds 14 days.
Imports cspModCommon.modCommon

Namespace dalnoRen
Partial Public Class 환자평가표092
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls, ILtcDrgFuns

    ''' <summary>
    ''' Returns True when it reaches the end. Check boxes are only ever set to Checked, never
    ''' cleared, so a check box left ticked on the form stays ticked if the record's flag is 0.
    ''' </summary>
    Public Function LtcDRGDisplay(ldlR As Structures.emrLtcDrgListRecord,
                                  Optional nRepeat As Boolean = False,
                                  Optional CompareLoad As Boolean = False) As Boolean Implements ILtcDrgFuns.LtcDRGDisplay

        ' Version is compared as a string, so "090" and a blank version qualify and "091" does
        ' not. Because And does not short-circuit, Trim(ldlR.Version) is evaluated even when
        ' nRepeat is False.
        If nRepeat And Trim(ldlR.Version) < "091" Then ''''(2) 2021.12.10 추가 
            ' These two slots are cleared before the shifts below. Each shift copies a value down
            ' into the slot just vacated.
            ldlR.HealthProblemFlags(4) = 0
            ldlR.SpecialTreatmentFlags(9) = 0

            ' optH3b1 later reads TubeFeedingDoneCode, so older records show their TubeFeedingCode
            ' value there.
            ldlR.TubeFeedingDoneCode = ldlR.TubeFeedingCode

            If ldlR.SkinTreatmentFlags(7) = 1 Then ''(3) 2021.12.10 추가
                ldlR.SkinTreatmentFlags(8) = 1
                ldlR.SkinTreatmentFlags(7) = 0
            End If

            ' The moves run in ascending order (10 to 9, then 11 to 10, then 12 to 11), so each
            ' value moves exactly once. If both 10 and 11 are 1, the result is 9 = 1, 10 = 1 and
            ' 11 = 0. Running them in descending order would carry 12 all the way down to 9.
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
            ' Version "090" copies its own fields into the fields the display reads: optE4a,
            ' optG2c2, optK1i1 and optK1i2.
            Select Case ldlR.Version
                Case "090"
                    ldlR.VoidingDiaryCode = ldlR.VoidingDiaryCode090
                    ldlR.CancerPainTreatmentCode = ldlR.PainReliefCode
                    ldlR.VentilatorPersonalCode = ldlR.VentilatorPersonalCode090
                    ldlR.VentilatorHospitalCode = ldlR.VentilatorHospitalCode090
                    ' As with SpecialTreatmentFlags, the ascending order 5 to 4, 6 to 5, 7 to 6
                    ' moves each flag once. Slot 4 was cleared above.
                    If ldlR.HealthProblemFlags(5) = 1 Then ''''2021.12.10 추가
                        ldlR.HealthProblemFlags(4) = 1
                        ldlR.HealthProblemFlags(5) = 0
                    End If
                    If ldlR.HealthProblemFlags(6) = 1 Then ''''2022.03.11 추가
                        ldlR.HealthProblemFlags(5) = 1
                        ldlR.HealthProblemFlags(6) = 0
                    End If
                    If ldlR.HealthProblemFlags(7) = 1 Then ''''2022.03.11

                        ldlR.HealthProblemFlags(6) = 1
                        ldlR.HealthProblemFlags(7) = 0
                    End If
                Case Else
                    ' All pre-091 records other than 090 get LtcGradeApplicationCode 1, replacing
                    ' whatever was stored.
                    ldlR.LtcGradeApplicationCode = 1 ''''2022.02.18 추가
                    ' DiseaseFlags(23) moves to 28, and the loop over chkF1 goes up to 28.
                    If ldlR.DiseaseFlags(23) = 1 Then
                        ldlR.DiseaseFlags(28) = 1
                        ldlR.DiseaseFlags(23) = 0
                    End If
                    ' Here HealthProblemFlags(5) moves up to 6, the opposite direction from the
                    ' 090 case.
                    If ldlR.HealthProblemFlags(5) = 1 Then ''''2021.12.10 추가
                        ldlR.HealthProblemFlags(6) = 1
                        ldlR.HealthProblemFlags(5) = 0
                    End If
            End Select

        End If


        ' Beginymd is stored as yyyymmdd digits. For example, 20220311 formats to "2022-03-11" for
        ' the date input.
        If CompareLoad = False Then
            If Trim(ldlR.Change) = "1" Then
                If Not _mainForm Is Nothing Then
                    _mainForm.chkChange.Checked = True
                    _mainForm.dtiBeginYmd.Value = Format(Val(ldlR.Beginymd), "0000-00-00")
                End If
            End If
        End If
        txtDoctor.Text = ldlR.doctorName
        txtNurse.Text = ldlR.Tester

        ' Gubun, read as a number, picks the optA5 button. Only Gubun "1" fills A7, A8 and A10 to
        ' A14.
        optA5(Val(ldlR.Gubun)).Checked = True
        If Trim(ldlR.Gubun) = "1" Then
            optA7(Val(ldlR.Stay)).Checked = True
            optA8(Val(ldlR.EducationLevelCode)).Checked = True
        End If

        Dim nInx As Integer = 0

        txtA9H.Text = ldlR.BPHigh
        txtA9L.Text = ldlR.BPLow

        If Trim(ldlR.Gubun) = "1" Then
            optA10a(ldlR.HealthHabitFlags(1)).Checked = True
            optA10b(ldlR.HealthHabitFlags(2)).Checked = True
            optA10c(ldlR.HealthHabitFlags(3)).Checked = True
            optA10d(ldlR.HealthHabitFlags(4)).Checked = True
            ' Each code value is used directly as an index into its option-button array. A code of
            ' "5" also fills the A12 grade and service check boxes 1 to 8.
            optA11(ldlR.LtcGradeApplicationCode).Checked = True
            If Trim(ldlR.LtcGradeApplicationCode) = "5" Then
                optA12a(ldlR.LtcGradeCode).Checked = True
                For nInx = 1 To 8
                    If ldlR.LtcServiceFlags(nInx) = 1 Then chkA12b(nInx).Checked = True
                Next
            End If

            ' optA13_1 is set only for application codes 2 or 4 with intent 1. Otherwise A13 is
            ' left as it is.
            Select Case Trim(ldlR.LtcGradeApplicationCode)
                Case "2", "4"
                    If ldlR.LtcServiceIntentCode = 1 Then optA13_1.Checked = True

            End Select

            ' When the first screening flag is 1, items b to g are skipped. Otherwise flags 2 to 7
            ' each pick an option index.
            If ldlR.SocialScreeningFlags(1) = 1 Then SectionA14Check.Checked = True

            If Not ldlR.SocialScreeningFlags(1) = 1 Then
                optA14b(ldlR.SocialScreeningFlags(2)).Checked = True
                optA14c(ldlR.SocialScreeningFlags(3)).Checked = True
                optA14d(ldlR.SocialScreeningFlags(4)).Checked = True
                optA14e(ldlR.SocialScreeningFlags(5)).Checked = True
                optA14f(ldlR.SocialScreeningFlags(6)).Checked = True
                optA14g(ldlR.SocialScreeningFlags(7)).Checked = True
            End If
        End If

        'B1 체크하면 전체 않할수 있게 변경
        If ldlR.ComaCode = 1 Then optB1_1.Checked = True

        'B1은 1이면 전체 다 않할 수 있도록 변경
        If ldlR.ComaCode = 0 Then
            ' These B and C items are filled only when ComaCode is 0. A ComaCode of 1 sets only
            ' optB1_1, and any other value fills neither.
            optB2(Val(ldlR.DeliriumCode)).Checked = True
            optC1(Val(ldlR.ShortTermMemoryCode)).Checked = True
            optC2(Val(ldlR.DecisionMakingCode)).Checked = True
            optC3(Val(ldlR.MakeUnderstoodCode)).Checked = True
            optC4(Val(ldlR.VerbalExpressionCode)).Checked = True
            ' Array index n maps to spread row n - 1. Frequencies 1 to 3 tick columns 2 to 4, and
            ' any other value ticks column 1. For example, value 2 at index 3 ticks row 2, column
            ' 3.
            For nInx = 1 To UBound(ldlR.BehaviorSymptomFrequencies)
                Select Case ldlR.BehaviorSymptomFrequencies(nInx)
                    Case 1
                        SpreadC5.Sheets(0).Cells(nInx - 1, 2).Value = True
                    Case 2
                        SpreadC5.Sheets(0).Cells(nInx - 1, 3).Value = True
                    Case 3
                        SpreadC5.Sheets(0).Cells(nInx - 1, 4).Value = True
                    Case Else
                        SpreadC5.Sheets(0).Cells(nInx - 1, 1).Value = True
                End Select
            Next
            ' The K-MMSE score and date are shown only when KmmseTestedCode is "1". The CDR and
            ' GDS items below follow the same pattern with a code of 1.
            optC6a(Val(ldlR.KmmseTestedCode)).Checked = True
            If ldlR.KmmseTestedCode = "1" Then
                txtC6b_1.Text = ldlR.KmmseScore
                dtiC6b_2.Text = Set_Date(ldlR.KmmseTestDate)
            End If

            optC7a(ldlR.CdrTestedCode).Checked = True
            If ldlR.CdrTestedCode = 1 Then
                txtC7b_1.Text = ldlR.CdrScore
                dtiC7b_2.Text = Set_Date(ldlR.CdrTestDate)
            End If
            optC7c(ldlR.GdsTestedCode).Checked = True
            If ldlR.GdsTestedCode = 1 Then
                txtC7d_1.Text = ldlR.GdsScore
                dtiC7d_2.Text = Set_Date(ldlR.GdsTestDate)
            End If
        End If

        ' Scores 1 to 4 tick columns 2 to 5, score 8 ticks column 6, and any other value ticks
        ' column 1. For example, index 5 with value 8 ticks row 4, column 6.
        For nInx = 1 To UBound(ldlR.ActivityScores)
            Select Case ldlR.ActivityScores(nInx)
                Case 1
                    SpreadD.Sheets(0).Cells(nInx - 1, 2).Value = True
                Case 2
                    SpreadD.Sheets(0).Cells(nInx - 1, 3).Value = True
                Case 3
                    SpreadD.Sheets(0).Cells(nInx - 1, 4).Value = True
                Case 4
                    SpreadD.Sheets(0).Cells(nInx - 1, 5).Value = True
                Case 8
                    SpreadD.Sheets(0).Cells(nInx - 1, 6).Value = True
                Case Else
                    SpreadD.Sheets(0).Cells(nInx - 1, 1).Value = True
            End Select
        Next
        optD11(ldlR.ActivityCode).Checked = True

        optE1(ldlR.BowelContinenceCode).Checked = True
        optE2(ldlR.BladderContinenceCode).Checked = True
        ' Flag 7 among the aids also enables the ten catheter insert and remove date pairs and the
        ' other-days text below.
        For nInx = 1 To 8
            If ldlR.ContinenceAidFlags(nInx) = 1 Then chkE3(nInx).Checked = True
        Next
        If ldlR.ContinenceAidFlags(7) = 1 Then
            For nInx = 1 To 10
                SectionE3DateInput1(nInx).Text = Set_Date(ldlR.CatheterInsertDates(nInx))
                dtiE3g_2(nInx).Text = Set_Date(ldlR.CatheterRemoveDates(nInx))
            Next
            txtE3g_11.Text = ldlR.CatheterOtherDays
        End If

        optE4a(ldlR.VoidingDiaryCode).Checked = True
        E4bIntegerInput.Value = ldlR.VoidingDiaryDays
        ' Indexes 1 to 28 are shown, which includes slot 28, the target of the pre-091 move of
        ' DiseaseFlags(23).
        For nInx = 1 To 28 ''''2022.02.18 추가

            If ldlR.DiseaseFlags(nInx) = 1 Then chkF1(nInx).Checked = True
        Next
        ' Disease flag 1 enables the glucose and HbA1c items. Their values appear only when the
        ' matching test code is 1.
        If ldlR.DiseaseFlags(1) = 1 Then
            optF1a1a(Val(ldlR.GlucoseTestCode)).Checked = True
            If ldlR.GlucoseTestCode = 1.0 Then
                txtF1a1b_1.Text = ldlR.FastingGlucose
                txtF1a1b_2.Text = ldlR.PostprandialGlucose
            End If
            optF1a2a(Val(ldlR.HbA1cTestCode)).Checked = True
            If ldlR.HbA1cTestCode = 1.0 Then
                txtF1a2b_1.Text = ldlR.HbA1cValue
                SectionF1DateInput2.Text = Set_Date(ldlR.HbA1cTestDate)
            End If
        End If

        '2021.10.07 F2 체크상태로 변경
        For nInx = 1 To 8
            If ldlR.NutritionDisorderFlags(nInx) = 1 Then chkF2(nInx).Checked = True
        Next

        ' Only indexes 1 to 6 are shown.
        For nInx = 1 To 6
            If ldlR.HealthProblemFlags(nInx) = 1 Then chkG1(nInx).Checked = True
        Next

        ' Flag 1 enables the temperature, work-up and fever-day inputs.
        If ldlR.HealthProblemFlags(1) = 1 Then
            txtG1a_1.Text = ldlR.BodyTemperature
            optG1a2(ldlR.FeverWorkupCode).Checked = True
            G1aIntegerInput.Value = ldlR.FeverDays
        End If
        optG2a(ldlR.PainFrequencyCode).Checked = True
        ' Pain scales and treatment choices are filled only for frequency codes 1 and 2.
        Select Case ldlR.PainFrequencyCode
            Case 1, 2
                txtG2b_1.Text = ldlR.VasCode
                txtG2b_2.Text = ldlR.NrsCode
                txtG2b_3.Text = ldlR.FpsCode
                optG2c1(ldlR.PainTreatmentCode).Checked = True
                optG2c2(ldlR.CancerPainTreatmentCode).Checked = True

        End Select
        optG3a(ldlR.FallPast30DaysCode).Checked = True
        optG3b(ldlR.Fall31To180DaysCode).Checked = True

        optG4(ldlR.TerminalIllnessCode).Checked = True
        optH1(ldlR.SwallowingDifficultyCode).Checked = True
        optH21a(ldlR.WeightMeasuredCode).Checked = True
        ' Weight and its date appear only when WeightMeasuredCode is 1. Height below works the
        ' same way.
        If ldlR.WeightMeasuredCode = 1 Then
            txtH21b_1.Text = ldlR.BodyWeight
            H21bDateTimeInput.Text = Set_Date(ldlR.WeightMeasureDate)
        End If
        optH22(ldlR.WeightLossCode).Checked = True
        optH23a(ldlR.HeightMeasuredCode).Checked = True
        If ldlR.HeightMeasuredCode = 1 Then
            txtH23b_1.Text = ldlR.BodyHeight
            H23bDateTimeInput.Text = Set_Date(ldlR.HeightMeasureDate)
        End If

        optH3a(ldlR.ParenteralNutritionCode).Checked = True
        optH3b1(ldlR.TubeFeedingDoneCode).Checked = True
        H3bInput.Value = ldlR.TubeFeedingDays

        ''2022.02.04 욕창관련 추가
        If ldlR.ParenteralNutritionCode = 1 Or ldlR.TubeFeedingDoneCode = 1 Then
            ' Intake options are shown when either the parenteral or the tube-feeding code is 1.
            ' Or evaluates both sides.
            optH4a(Val(ldlR.CalorieIntakeCode)).Checked = True
            optH4b(Val(ldlR.FluidIntakeCode)).Checked = True
        End If
        ' Row 0 takes PressureUlcerCounts and row 1 takes VascularUlcerCounts. Array indices 1 to 4 fill spread
        ' columns 1 to 4.
        For nInx = 0 To 1
            ' The pair of arrays is rebuilt on each pass of the outer loop. Element 0 of each
            ' count array is never shown.
            Dim ulcerCounts(1)() As Integer
            ulcerCounts(0) = ldlR.PressureUlcerCounts
            ulcerCounts(1) = ldlR.VascularUlcerCounts
            For i As Integer = 1 To 4
                SpreadI1.Sheets(0).Cells(nInx, i).Value = ulcerCounts(nInx)(i)
            Next
        Next
        optI2a(ldlR.NewPressureUlcerCode).Checked = True
        ' The new ulcer date is shown only when NewPressureUlcerCode is 1.
        If ldlR.NewPressureUlcerCode = 1 Then
            dtiI2b.Text = Set_Date(ldlR.NewPressureUlcerDate)
        End If
        optI3(ldlR.PressureUlcerHistoryCode).Checked = True
        For nInx = 1 To 5
            If ldlR.OtherSkinProblemFlags(nInx) = 1 Then chkI4(nInx).Checked = True
        Next
        ' Indexes 1 to 8 are shown, which includes slot 8, the target of the pre-091 move of
        ' SkinTreatmentFlags(7).
        For nInx = 1 To 8
            If ldlR.SkinTreatmentFlags(nInx) = 1 Then chkI5(nInx).Checked = True
        Next

        ' Treatment flags 4 and 5 each enable a foot/non-foot pair of boxes. Each box is Checked
        ' only when its code is 1.
        If ldlR.SkinTreatmentFlags(4) = 1 Then
            chkI5d_1.Checked = IIf(ldlR.UlcerDressingFootCode = 1, True, False)
            chkI5d_2.Checked = IIf(ldlR.UlcerDressingNonFootCode = 1, True, False)
        End If
        If ldlR.SkinTreatmentFlags(5) = 1 Then
            chkI5e_1.Checked = IIf(ldlR.OtherDressingFootCode = 1, True, False)
            chkI5e_2.Checked = IIf(ldlR.OtherDressingNonFootCode = 1, True, False)
        End If


        optJ1(ldlR.InjectionFrequencyCode).Checked = True
        optJ2(ldlR.BpsdMedicationCode).Checked = True
        optJ3(ldlR.DementiaMedicationCode).Checked = True
        optJ4(ldlR.MedicationCountCode).Checked = True
        ' Flags 1 to 11 are shown, and slot 12 is emptied by the pre-091 shift. Flag 1 also fills
        ' the IV day count, flag 5 the oxygen fields, and flag 9 the ventilator codes.
        For nInx = 1 To 11
            If ldlR.SpecialTreatmentFlags(nInx) = 1 Then
                If nInx = 1 Then
                    K1aIntegerInput.Value = ldlR.IvMedicationDays
                End If
                chkK1(nInx).Checked = True
            End If
        Next
        If ldlR.SpecialTreatmentFlags(5) = 1 Then
            txtK1e_1.Text = ldlR.OxygenSaturation
            txtK1e_2.Text = ldlR.OxygenDays
        End If
        If ldlR.SpecialTreatmentFlags(9) = 1 Then
            optK1i1(ldlR.VentilatorPersonalCode).Checked = True
            optK1i2(ldlR.VentilatorHospitalCode).Checked = True
        End If

        txtK2.Text = ldlR.RehabTherapyDays

        If CompareLoad = False Then
            ' Not binds tighter than And, so chkEnd is ticked only on a first display where Etc6
            ' is "1".
            If Not nRepeat And Trim(ldlR.Etc6) = "1" Then
                If Not _mainForm Is Nothing Then
                    _mainForm.chkEnd.Checked = True
                End If
            End If
        End If

        txtChamgo.Text = ldlR.Etc8

        '서명관련
        If UCase(WSREC.Setup240) = "Y" And nRepeat = False Then
            ' Signature tags and images are copied only when the record actually carries the
            ' image. A Nothing image leaves the picture box as it is.
            txtNurse.Tag = ldlR.nurSign
            If Not ldlR.img_inSign Is Nothing Then
                picNurseSign.Image = ldlR.img_inSign
                picNurseSign.Tag = ldlR.inSign
            End If
            If Not ldlR.img_docSign Is Nothing Then
                picDoctorSign.Image = ldlR.img_docSign
                picDoctorSign.Tag = ldlR.docSign
            End If
        End If


        ' Called last, after SpreadD has been filled from the same ActivityScores.
        SetAdlTextBoxes(ldlR.ActivityScores)

        ' Assigning to the function name sets the return value.
        LtcDRGDisplay = True

    End Function

    ''' <summary>
    ''' Dates are yyyymmdd strings compared as text, which orders them correctly only when both are
    ''' 8 digits. prevStartymd is the lower bound and Startymd the upper bound of the allowed
    ''' period. Inx only labels the messages.
    ''' </summary>
    Private Function E3GCheck(ByVal Symd As String,
                              ByVal Eymd As String,
                              ByVal Ibymd As String,
                              ByVal Startymd As String,
                              ByVal prevStartymd As String,
                              ByRef goNext As Boolean,
                              Optional ByRef over14Day As Boolean = False,
                              Optional Inx As Integer = 0) As Boolean

        ' With both dates blank, goNext is set and over14Day is left untouched. In every other
        ' case goNext is not assigned.
        If Trim(Symd) = "" And Trim(Eymd) = "" Then '''' 삽입일자 없고 제거일자 없으면
            goNext = True
            Return True
        End If

        Dim bDateCheck As Boolean = False
        Dim tSTR As String
        Dim tETR As String

        '시작일자 체크
        If Trim(Symd) <> "" Then
            ' Val then Format turns "20220230" into "2022-02-30". IsDate rejects that, so the
            ' method stops with False.
            tSTR = Format(Val(Symd), "0000-00-00")

            If Not IsDate(tSTR) Then
                Msg("g-" & Inx & "-1 삽입일자가 잘 못 입력되었습니다.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If
            ''2021-04-24  삽입일이 욕창 발생이전일 경우  - 평가일 >= 삽입일 >= 욕창발생일
            If Trim(Symd) > Trim(Startymd) Or
            (Trim(Symd) < Trim(prevStartymd) AndAlso Strings.Left(Symd, 6) <> Strings.Left(prevStartymd, 6)) Then
                ' An insertion date may be earlier than prevStartymd only within the same month.
                ' For example, with prevStartymd 20220315, the date 20220305 passes but 20220228
                ' triggers the prompt. Answering No stops, and Yes skips the 14-day count.
                If MsgBox("g-" & Inx & "-1 삽입일자를 확인하세요.!!" & vbCrLf &
                                     "삽일일자는 " & Format(Val(prevStartymd), "0000년 00월 00일") &
                                     " 부터 " & Format(Val(Startymd), "0000년 00월 00일") &
                                     "까지 이어야 합니다." & vbCrLf & vbCrLf &
                                     "그래도, 계속하시겠습니까?", vbYesNo + vbDefaultButton2, "예 시 회 사 (주)") = vbNo Then
                    Return False
                Else
                    bDateCheck = True
                End If

            End If
        End If
        ''--------제거일자 체크------------------------------------------------------------------------------  
        If Trim(Eymd) <> "" Then
            tETR = Format(Val(Eymd), "0000-00-00")
            If Not IsDate(tETR) Then
                Msg("g-" & Inx & "-2 제거일자가 잘 못 입력되었습니다.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If

            ' The removal date gets no same-month allowance. Any date outside
            ' prevStartymd..Startymd prompts.
            If Trim(Eymd) < Trim(prevStartymd) Or Trim(Eymd) > Trim(Startymd) Then
                If MsgBox("g-" & Inx & "-2 제거일자를 확인하세요.!!" & vbCrLf &
           "제거일자는 " & Format(Val(prevStartymd), "0000년 00월 00일") & " 부터" _
           & Format(Val(Startymd), "0000년 00월 00일") &
           "까지 이어야 합니다." & vbCrLf & vbCrLf &
           "그래도, 계속하시겠습니까?", vbYesNo + vbDefaultButton2, "예 시 회 사 (주)") = vbNo Then
                    Return False
                Else
                    bDateCheck = True
                End If
            End If
        End If

        ' A blank insertion date never fails this test, because "" sorts before any date.
        If Trim(Eymd) <> "" AndAlso Trim(Symd) > Trim(Eymd) Then
            Msg("g-" & Inx & " 삽입일자가 제거일자보다 큽니다.!!", MessageBoxButtons.OK, 1, "")
            Return False

        End If

        ' The count is skipped once the user has overridden a range warning. Blank ends fall back
        ' to the period bounds. For example, a blank Symd with prevStartymd 20220301 and Eymd
        ' 20220320 is counted from 20220301 to 20220320.
        If bDateCheck = False Then
            Dim tStartymd As String = Symd
            Dim tEndymd As String = Eymd


            If Trim(tStartymd) = "" Then tStartymd = prevStartymd
            If Trim(tEndymd) = "" Then tEndymd = Startymd

            over14Day = insDayCalculate(tStartymd, tEndymd, True) > 14

        End If


        ' Reaching here means the caller may continue. over14Day holds the result only when no
        ' warning was overridden.
        Return True

    End Function

End Class
End Namespace
