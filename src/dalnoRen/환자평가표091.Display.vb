Imports dalnoRen.modLtcDRG
Imports ComPublic.ComFunc
Imports cspModCommon.modCommon

Namespace dalnoRen
Partial Public Class 환자평가표091
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls, ILtcDrgFuns


    ''' <summary>
    ''' Always returns True. The option arrays are indexed directly by stored codes, so every code
    ''' must lie within its array's bounds.
    ''' </summary>
    Public Overloads Function LtcDRGDisplay(ByVal ldlR As Structures.emrLtcDrgListRecord,
                                            Optional nRepeat As Boolean = False,
                                            Optional CompareLoad As Boolean = False) As Boolean Implements ILtcDrgFuns.LtcDRGDisplay

        Dim cnt As Integer

        ' Migration runs only on repeat loads of records older than "091". This string comparison
        ' works only for three-digit, zero-padded versions. Slot 4 of NutritionScores and slot 9
        ' of ScoreRecords are cleared before the shifts, so whatever was stored there is dropped,
        ' not moved.
        If nRepeat And Trim(ldlR.Version) < "091" Then
            '28. 일상생활 수행능력 중 옷입기 G1-4 바로 다음에 추가 - 번호 밀림
            ldlR.NutritionScores(4) = 0
            '31. 의사결정능력 K1-9 바로 다음에 추가 - 번호 밀림
            ldlR.ScoreRecords(9) = 0
            'H3_b 연동
            ldlR.RestraintDetail = ldlR.RestraintScore
            ' Old I5 item 7 becomes item 8. Slot 7 is cleared so the flag is not shown twice.
            If ldlR.ServiceScores(7) = 1 Then
                ldlR.ServiceScores(8) = 1
                ldlR.ServiceScores(7) = 0
            End If
            ' Shifts run in ascending order so each one empties the slot the next fills. With old
            ' flags at 10 and 11, the result is 9 and 10 set. Run descending, a single flag at 12
            ' would slide all the way down to 9.
            If ldlR.ScoreRecords(10) = 1 Then
                ldlR.ScoreRecords(9) = 1
                ldlR.ScoreRecords(10) = 0
            End If
            If ldlR.ScoreRecords(11) = 1 Then
                ldlR.ScoreRecords(10) = 1
                ldlR.ScoreRecords(11) = 0
            End If
            If ldlR.ScoreRecords(12) = 1 Then
                ldlR.ScoreRecords(11) = 1
                ldlR.ScoreRecords(12) = 0
            End If

            ' Only an exact "090" takes this branch. Every other older version falls to Case Else.
            Select Case ldlR.Version
                Case "090"
                    ' For "090" records these fields are copied from their older counterparts,
                    ' because the display below reads only the new ones (E4a, G2c2, K1i).
                    ldlR.MoodScore = ldlR.MoodCode
                    ldlR.PainReliefNote = ldlR.PainReliefCode
                    ldlR.ScoreRecordFlag1 = ldlR.ScoreRecordMark1
                    ldlR.ScoreRecordFlag2 = ldlR.ScoreRecordMark2
                    '6. 주 질환 검사결과(최근12개월이내) – X-ray 심전도  추가(5)에 1 이면 G1_4 =1 처리후 G1_5=0
                    '7. 주 질환 검사결과(최근12개월이내) – ECHO 추가(5)에 1 이면 G1_5 =1 처리후 G1_6=0
                    '8. 주 질환 검사결과(최근12개월이내) – 심혈관조영 추가(5)에 1 이면 G1_6 =1 처리후 G1_7=0
                    If ldlR.NutritionScores(5) = 1 Then
                        ldlR.NutritionScores(4) = 1
                        ldlR.NutritionScores(5) = 0
                    End If
                    If ldlR.NutritionScores(6) = 1 Then
                        ldlR.NutritionScores(5) = 1
                        ldlR.NutritionScores(6) = 0
                    End If
                    If ldlR.NutritionScores(7) = 1 Then
                        ldlR.NutritionScores(6) = 1
                        ldlR.NutritionScores(7) = 0

                    End If
                Case Else
                    ' Older records are forced to A11 option 1. Because of this, the A12 and A13
                    ' blocks below never run for them.
                    ldlR.OrientationCode = 1
                    '19. 주 질환, 동반질환과 최근 12개월 이내 발생 상처명
                    '6. II 1. 상처 A14-1 앞에 A11=4 추가항목에 ‘바로눕기 및 자세변환설명’이 발생하였나요?
                    If ldlR.MedicationScores(23) = 1 Then
                        ' The old F1 item 23 moves to item 28, the last one the F1 loop reads.
                        ldlR.MedicationScores(28) = 1
                        ldlR.MedicationScores(23) = 0
                    End If
                    '7. II 1. 상처 A14-1 앞에 A11=4 추가항목에 ‘통증을 관리하는문제’가 발생하였나요?
                    If ldlR.NutritionScores(5) = 1 Then
                        ' This shift goes upward (5→6), the reverse of the "090" case.
                        ldlR.NutritionScores(6) = 1
                        ldlR.NutritionScores(5) = 0
                    End If
            End Select

        End If
        ' A compare load must not touch the main form. frmLtcDRG can be Nothing.
        If CompareLoad = False AndAlso Trim(ldlR.Change) = "1" Then
            '2021-08-06:frmLtcDRG 변경사항에 check
            If frmLtcDRG IsNot Nothing Then
                frmLtcDRG.chkChange.Checked = True
                ' An eight-digit date string is formatted as a date, e.g. "20210806" →
                ' "2021-08-06".
                frmLtcDRG.dtiBeginYmd.Value = Format(Val(ldlR.Beginymd), "0000-00-00")
            End If
        End If

        '평가자
        txtDoctor.Text = ldlR.doctorName
        txtNurse.Text = ldlR.Tester

        '지정평가구분
        optA5(Val(ldlR.Gubun)).Checked = True

        ' A7 and A8 apply only when the assessment type is "1". The same holds for A10–A14 below.
        If Trim(ldlR.Gubun) = "1" Then

            '평가대상자격
            optA7(Val(ldlR.Stay)).Checked = True

            '경력지노인
            optA8(Val(ldlR.Career)).Checked = True
        End If

        '혈압
        txtA9H.Text = ldlR.BPHigh
        txtA9L.Text = ldlR.BPLow

        '혈색
        If Trim(ldlR.Gubun) = "1" Then
            optA10a(ldlR.ConsciousnessScores(1)).Checked = True
            optA10b(ldlR.ConsciousnessScores(2)).Checked = True
            optA10c(ldlR.ConsciousnessScores(3)).Checked = True
            optA10d(ldlR.ConsciousnessScores(4)).Checked = True

            '32. 욕창
            optA11(ldlR.OrientationCode).Checked = True
            Select Case Trim(ldlR.OrientationCode)
                Case "5"
                    optA12a(ldlR.RespirationCode).Checked = True
                    For cnt = 1 To 8
                        If ldlR.RespirationScores(cnt) = 1 Then chkA12b(cnt).Checked = True
                    Next
            End Select

            Select Case Trim(ldlR.OrientationCode)
                '1 :상처없음, 3:기타 
                Case "2", "4"
                    If ldlR.SwallowingCode = 1 Then
                        optA13_1.Checked = True
                    End If
            End Select

            '옷입기
            If ldlR.FeedingScores(1) = 1 Then
                chkA14_a.Checked = True
            End If

            ' When A14a is checked, the b–g options keep whatever state they already had.
            If ldlR.FeedingScores(1) <> 1 Then
                optA14b(ldlR.FeedingScores(2)).Checked = True
                optA14c(ldlR.FeedingScores(3)).Checked = True
                optA14d(ldlR.FeedingScores(4)).Checked = True
                optA14e(ldlR.FeedingScores(5)).Checked = True
                optA14f(ldlR.FeedingScores(6)).Checked = True
                optA14g(ldlR.FeedingScores(7)).Checked = True
            End If
        End If

        '일상생활
        If ldlR.DietCode = 1 Then
            optB1_1.Checked = True
        End If

        ' DietCode 1 selects B1 and skips B2–C7. Any value other than 0 or 1 leaves both
        ' untouched.
        If ldlR.DietCode = 0 Then

            'B2.
            optB2(Val(ldlR.DietNote)).Checked = True

            'C1.
            optC1(Val(ldlR.ComplaintCode)).Checked = True

            'C2. TLAQ
            optC2(Val(ldlR.ComplaintNote)).Checked = True

            'C3. SAQ
            optC3(Val(ldlR.ComplaintDetail)).Checked = True

            'C4
            optC4(Val(ldlR.ComplaintSummary)).Checked = True

            'C5
            For cnt = 1 To UBound(ldlR.ComplaintItems)
                Dim col As Integer

                Select Case ldlR.ComplaintItems(cnt)
                    Case 1
                        ' Stored values 1–3 map to grid columns 2–4, and anything else to column
                        ' 1. The array is 1-based but sheet rows are 0-based, hence cnt - 1.
                        ' Element 0 is never read.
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
            optC6a(Val(ldlR.SkinCode)).Checked = True
            If ldlR.SkinCode = "1" Then
                txtC6b_1.Text = ldlR.SkinScore
                dtiC6b_2.Text = Set_Date(ldlR.SkinNote)
            End If

            'C7
            optC7a(ldlR.ExcretionCode).Checked = True
            If ldlR.ExcretionCode = 1 Then
                txtC7b_1.Text = ldlR.ExcretionRate
                dtiC7b_2.Text = Set_Date(ldlR.ExcretionNote)
            End If

            optC7c(ldlR.ExcretionFrequency).Checked = True
            If ldlR.ExcretionFrequency = 1 Then
                txtC7d_1.Text = ldlR.ExcretionAid
                dtiC7d_2.Text = Set_Date(ldlR.ExcretionAidNote)
            End If
        End If

        'D:
        For cnt = 1 To UBound(ldlR.ActivityScores)
            Dim col As Integer

            ' D grid: values 1–4 go to columns 2–5, and 8 goes to column 6. Any other value,
            ' including 0, lands in column 1.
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
        optE1(ldlR.CognitionCode).Checked = True

        'E2.
        optE2(ldlR.CognitionLevel).Checked = True

        'E3.
        For cnt = 1 To 8
            If ldlR.BehaviorScores(cnt) = 1 Then chkE3(cnt).Checked = True
        Next

        If ldlR.BehaviorScores(7) = 1 Then
            ' Only E3 item 7 carries a date.
            SectionE3DateInput1.Text = Set_Date(ldlR.BehaviorGroupNote)
        End If

        'E4
        optE4a(ldlR.MoodScore).Checked = True
        E4bIntegerInput.Value = ldlR.MoodFrequency

        'F1.
        For cnt = 1 To 28
            If ldlR.MedicationScores(cnt) = 1 Then chkF1(cnt).Checked = True
        Next

        If ldlR.MedicationScores(1) = 1 Then
            optF1a1a(Val(ldlR.MedicationNameA)).Checked = True
            If ldlR.MedicationNameA = 1 Then
                txtF1a1b_1.Text = ldlR.MedicationDoseA
                txtF1a1b_2.Text = ldlR.MedicationUnitA
            End If

            optF1a2a(Val(ldlR.MedicationNameB)).Checked = True
            If ldlR.MedicationNameB = 1 Then txtF1a2b_1.Text = ldlR.MedicationDoseB
            If ldlR.MedicationNameB = 1 Then SectionF1DateInput2.Text = Set_Date(ldlR.MedicationUnitB)
        End If

        'F2.
        For cnt = 1 To 8
            If ldlR.MedicationFrequencies(cnt) = 1 Then chkF2(cnt).Checked = True
        Next cnt

        'G1 건강상태
        For cnt = 1 To 6
            ' Only items 1–6 are shown, so slot 7, which the "090" shift empties, is never
            ' displayed.
            If ldlR.NutritionScores(cnt) = 1 Then chkG1(cnt).Checked = True
        Next cnt

        If ldlR.NutritionScores(1) = 1 Then
            txtG1a_1.Text = ldlR.NutritionRate
            optG1a2(ldlR.NutritionCode).Checked = True
            G1aIntegerInput.Value = ldlR.NutritionCount
        End If

        'G2
        optG2a(ldlR.PainFrequencyCode).Checked = True
        Select Case ldlR.PainFrequencyCode
            ' Pain scales and relief options load only for frequency codes 1 or 2.
            Case 1, 2

                txtG2b_1.Text = ldlR.VasCode
                txtG2b_2.Text = ldlR.NrsCode
                txtG2b_3.Text = ldlR.FpsCode

                optG2c1(ldlR.PainReliefScore).Checked = True
                optG2c2(ldlR.PainReliefNote).Checked = True

        End Select

        'G3
        optG3a(ldlR.SkinRiskScore).Checked = True
        optG3b(ldlR.SkinRiskCode).Checked = True

        'G4
        optG4(ldlR.WoundCode).Checked = True

        'H1
        optH1(ldlR.FallCode).Checked = True

        'H21
        optH21a(ldlR.FallHistoryCode).Checked = True
        If ldlR.FallHistoryCode = 1 Then
            txtH21b_1.Text = ldlR.FallHistoryRate
            H21bDateTimeInput.Text = Set_Date(ldlR.FallHistoryNote)
        End If

        'H22
        optH22(ldlR.FallRiskCode).Checked = True

        'H23
        optH23a(ldlR.FallEnvironmentCode).Checked = True
        If ldlR.FallEnvironmentCode = 1 Then
            txtH23b_1.Text = ldlR.FallEnvironmentRate
            H23bDateTimeInput.Text = Set_Date(ldlR.FallEnvironmentNote)
        End If
        'H3
        optH3a(ldlR.RestraintCode).Checked = True
        optH3b1(ldlR.RestraintDetail).Checked = True
        H3bInput.Value = ldlR.RestraintNote

        ' H4 is filled when either H3a or H3b is 1.
        If ldlR.RestraintCode = 1 Or ldlR.RestraintDetail = 1 Then
            optH4a(Val(ldlR.SafetyNoteA)).Checked = True
            optH4b(Val(ldlR.SafetyNoteB)).Checked = True
        End If

        'I1
        For cnt = 0 To 1
            ' Row 0 comes from NeedsScores and row 1 from NeedsDetails. Columns 1–4 take indices
            ' 1–4, and index 0 is ignored.
            Dim rows As Integer()() = {ldlR.NeedsScores, ldlR.NeedsDetails}
            For i As Integer = 1 To 4
                sprI1.Sheets(0).Cells(cnt, i).Value = rows(cnt)(i)
            Next
        Next
        'I2
        optI2a(ldlR.CarerCode).Checked = True
        If ldlR.CarerCode = 1 Then
            dtiI2b.Text = Set_Date(ldlR.CarerNote)
        End If

        'I3
        optI3(ldlR.FamilyCode).Checked = True

        'I4
        For idx As Integer = 1 To 5
            If ldlR.SupportScores(idx) = 1 Then
                chkI4(idx).Checked = True
            End If
        Next

        'I5
        For idx As Integer = 1 To 8
            If ldlR.ServiceScores(idx) = 1 Then
                chkI5(idx).Checked = True
            End If
        Next
        '진전되는 동작
        If ldlR.ServiceScores(4) = 1 Then
            chkI5d_1.Checked = IIf(ldlR.ServiceDayCode = 1, True, False)
            chkI5d_2.Checked = IIf(ldlR.ServiceDayNote = 1, True, False)
        End If
        '보조기구
        If ldlR.ServiceScores(5) = 1 Then
            chkI5e_1.Checked = IIf(ldlR.ServiceEndCode = 1, True, False)
            chkI5e_2.Checked = IIf(ldlR.ServiceEndNote = 1, True, False)
        End If

        'J1
        optJ1(ldlR.DischargePlanCode).Checked = True
        'J2
        optJ2(ldlR.DischargeReadiness).Checked = True
        'J3
        optJ3(ldlR.DischargeTarget).Checked = True
        'J4
        optJ4(ldlR.DischargeNotes).Checked = True

        'K1
        For idx As Integer = 1 To 11
            ' Only items 1–11 are shown, so ScoreRecords(12) is never displayed. K1a's count is
            ' loaded only when item 1 is set.
            If ldlR.ScoreRecords(idx) = 1 Then
                If idx = 1 Then
                    K1aIntegerInput.Value = ldlR.ScoreRecordCode
                End If
                chkK1(idx).Checked = True
            End If
        Next
        If ldlR.ScoreRecords(5) = 1 Then
            txtK1e_1.Text = ldlR.ScoreRecordRate
            txtK1e_2.Text = ldlR.ScoreRecordNote
        End If
        ' K1i options load only when item 9 is set.
        If ldlR.ScoreRecords(9) = 1 Then
            optK1i1(ldlR.ScoreRecordFlag1).Checked = True
            optK1i2(ldlR.ScoreRecordFlag2).Checked = True
        End If
        txtK2.Text = ldlR.SummaryCode

        '전과정 종료
        If CompareLoad = False AndAlso nRepeat = False Then
            If Trim(ldlR.Etc6) = "1" And Not frmLtcDRG Is Nothing Then frmLtcDRG.chkEnd.Checked = True
        End If
        txtChamgo.Text = ldlR.Etc8


        'EMR 전자서명 부분
        If UCase(WSREC.Setup240) = "Y" And nRepeat = False Then
            txtNurse.Tag = ldlR.nurSign
            ' A missing image leaves the picture box and its tag as they are.
            If ldlR.img_inSign IsNot Nothing Then
                picNurseSign.Image = ldlR.img_inSign
                picNurseSign.Tag = ldlR.inSign
            End If
            If ldlR.img_docSign IsNot Nothing Then
                picDoctorSign.Image = ldlR.img_docSign
                picDoctorSign.Tag = ldlR.docSign
            End If
        End If

        SetAdlTextBoxes(ldlR.ActivityScores)
        Return True
    End Function

End Class
End Namespace
