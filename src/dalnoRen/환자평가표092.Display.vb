Imports cspModCommon.modCommon

Namespace dalnoRen
Partial Public Class 환자평가표092
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls, ILtcDrgFuns

    Public Function LtcDRGDisplay(ldlR As Structures.emrLtcDrgListRecord,
                                  Optional nRepeat As Boolean = False,
                                  Optional CompareLoad As Boolean = False) As Boolean Implements ILtcDrgFuns.LtcDRGDisplay

        ' The upgrade runs only on repeat loads of records saved before version "091". This is a
        ' string comparison, so it depends on the version being a zero-padded three-digit code.
        ' VB's And evaluates both sides.
        If nRepeat And Trim(ldlR.Version) < "091" Then ''''(2) 2021.12.10 추가 
            ldlR.NutritionScores(4) = 0
            ldlR.ScoreRecords(9) = 0

            ldlR.RestraintDetail = ldlR.RestraintScore

            If ldlR.ServiceScores(7) = 1 Then ''(3) 2021.12.10 추가
                ldlR.ServiceScores(8) = 1
                ldlR.ServiceScores(7) = 0
            End If

            ' Slots 10 to 12 each move down one place, in ascending order, so a value moved into
            ' slot 10 is not moved again. Slot 9 was cleared above, so its old value is dropped.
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
            ' The version is not trimmed here, so only an exact "090" takes this branch. Every
            ' other pre-091 version goes to Case Else.
            Select Case ldlR.Version
                Case "090"
                    ldlR.MoodScore = ldlR.MoodCode
                    ldlR.PainReliefNote = ldlR.PainReliefCode
                    ldlR.ScoreRecordFlag1 = ldlR.ScoreRecordMark1
                    ldlR.ScoreRecordFlag2 = ldlR.ScoreRecordMark2
                    If ldlR.NutritionScores(5) = 1 Then ''''2021.12.10 추가
                        ldlR.NutritionScores(4) = 1
                        ldlR.NutritionScores(5) = 0
                    End If
                    If ldlR.NutritionScores(6) = 1 Then ''''2022.03.11 추가
                        ldlR.NutritionScores(5) = 1
                        ldlR.NutritionScores(6) = 0
                    End If
                    If ldlR.NutritionScores(7) = 1 Then ''''2022.03.11

                        ldlR.NutritionScores(6) = 1
                        ldlR.NutritionScores(7) = 0
                    End If
                Case Else
                    ' All pre-091 records other than 090 get orientation code 1, replacing
                    ' whatever was stored.
                    ldlR.OrientationCode = 1 ''''2022.02.18 추가
                    If ldlR.MedicationScores(23) = 1 Then
                        ldlR.MedicationScores(28) = 1
                        ldlR.MedicationScores(23) = 0
                    End If
                    ' For non-090 versions, item 5 moves up to 6 instead of down. Slot 4 was
                    ' already cleared above.
                    If ldlR.NutritionScores(5) = 1 Then ''''2021.12.10 추가
                        ldlR.NutritionScores(6) = 1
                        ldlR.NutritionScores(5) = 0
                    End If
            End Select

        End If


        ' Comparison loads leave the main form's change flag and begin date untouched.
        If CompareLoad = False Then
            If Trim(ldlR.Change) = "1" Then
                If Not _mainForm Is Nothing Then
                    _mainForm.chkChange.Checked = True
                    ' A yyyymmdd value such as 20220311 is shown as "2022-03-11".
                    _mainForm.dtiBeginYmd.Value = Format(Val(ldlR.Beginymd), "0000-00-00")
                End If
            End If
        End If
        txtDoctor.Text = ldlR.doctorName
        txtNurse.Text = ldlR.Tester

        ' Stored codes are used directly as option-array indices, so each code must be a valid
        ' index for its array.
        optA5(Val(ldlR.Gubun)).Checked = True
        If Trim(ldlR.Gubun) = "1" Then
            optA7(Val(ldlR.Stay)).Checked = True
            optA8(Val(ldlR.Career)).Checked = True
        End If

        Dim nInx As Integer = 0

        txtA9H.Text = ldlR.BPHigh
        txtA9L.Text = ldlR.BPLow

        If Trim(ldlR.Gubun) = "1" Then
            optA10a(ldlR.ConsciousnessScores(1)).Checked = True
            optA10b(ldlR.ConsciousnessScores(2)).Checked = True
            optA10c(ldlR.ConsciousnessScores(3)).Checked = True
            optA10d(ldlR.ConsciousnessScores(4)).Checked = True
            optA11(ldlR.OrientationCode).Checked = True
            If Trim(ldlR.OrientationCode) = "5" Then
                optA12a(ldlR.RespirationCode).Checked = True
                For nInx = 1 To 8
                    If ldlR.RespirationScores(nInx) = 1 Then chkA12b(nInx).Checked = True
                Next
            End If

            Select Case Trim(ldlR.OrientationCode)
                Case "2", "4"
                    If ldlR.SwallowingCode = 1 Then optA13_1.Checked = True

            End Select

            If ldlR.FeedingScores(1) = 1 Then SectionA14Check.Checked = True

            If Not ldlR.FeedingScores(1) = 1 Then
                optA14b(ldlR.FeedingScores(2)).Checked = True
                optA14c(ldlR.FeedingScores(3)).Checked = True
                optA14d(ldlR.FeedingScores(4)).Checked = True
                optA14e(ldlR.FeedingScores(5)).Checked = True
                optA14f(ldlR.FeedingScores(6)).Checked = True
                optA14g(ldlR.FeedingScores(7)).Checked = True
            End If
        End If

        'B1 체크하면 전체 않할수 있게 변경
        If ldlR.DietCode = 1 Then optB1_1.Checked = True

        'B1은 1이면 전체 다 않할 수 있도록 변경
        If ldlR.DietCode = 0 Then
            optB2(Val(ldlR.DietNote)).Checked = True
            optC1(Val(ldlR.ComplaintCode)).Checked = True
            optC2(Val(ldlR.ComplaintNote)).Checked = True
            optC3(Val(ldlR.ComplaintDetail)).Checked = True
            optC4(Val(ldlR.ComplaintSummary)).Checked = True
            ' Record items are 1-based and spread rows are 0-based. Values 1 to 3 go to columns 2
            ' to 4, and anything else, including 0, goes to column 1. For example, item 3 with
            ' value 2 checks row 2, column 3.
            For nInx = 1 To UBound(ldlR.ComplaintItems)
                Select Case ldlR.ComplaintItems(nInx)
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
            optC6a(Val(ldlR.SkinCode)).Checked = True
            If ldlR.SkinCode = "1" Then
                txtC6b_1.Text = ldlR.SkinScore
                dtiC6b_2.Text = Set_Date(ldlR.SkinNote)
            End If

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

        ' Value 8 maps to column 6, right after value 4 in column 5. Any other unlisted value goes
        ' to column 1.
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

        optE1(ldlR.CognitionCode).Checked = True
        optE2(ldlR.CognitionLevel).Checked = True
        For nInx = 1 To 8
            If ldlR.BehaviorScores(nInx) = 1 Then chkE3(nInx).Checked = True
        Next
        If ldlR.BehaviorScores(7) = 1 Then
            For nInx = 1 To 10
                SectionE3DateInput1(nInx).Text = Set_Date(ldlR.BehaviorGroupNotes1(nInx))
                dtiE3g_2(nInx).Text = Set_Date(ldlR.BehaviorGroupNotes2(nInx))
            Next
            txtE3g_11.Text = ldlR.BehaviorGroupCode
        End If

        optE4a(ldlR.MoodScore).Checked = True
        E4bIntegerInput.Value = CType(ldlR.MoodFrequency, Integer)
        ' The range runs to 28 so that item 28, which old item 23 is moved to, is displayed.
        For nInx = 1 To 28 ''''2022.02.18 추가

            If ldlR.MedicationScores(nInx) = 1 Then chkF1(nInx).Checked = True
        Next
        If ldlR.MedicationScores(1) = 1 Then
            optF1a1a(Val(ldlR.MedicationNameA)).Checked = True
            If ldlR.MedicationNameA = 1.0 Then
                txtF1a1b_1.Text = ldlR.MedicationDoseA
                txtF1a1b_2.Text = ldlR.MedicationUnitA
            End If
            optF1a2a(Val(ldlR.MedicationNameB)).Checked = True
            If ldlR.MedicationNameB = 1.0 Then
                txtF1a2b_1.Text = ldlR.MedicationDoseB
                SectionF1DateInput2.Text = Set_Date(ldlR.MedicationUnitB)
            End If
        End If

        '2021.10.07 F2 체크상태로 변경
        For nInx = 1 To 8
            If ldlR.MedicationFrequencies(nInx) = 1 Then chkF2(nInx).Checked = True
        Next

        ' Only items 1 to 6 are shown. Item 7 of a 090 record reaches the screen only because the
        ' upgrade moved it to 6.
        For nInx = 1 To 6
            If ldlR.NutritionScores(nInx) = 1 Then chkG1(nInx).Checked = True
        Next

        If ldlR.NutritionScores(1) = 1 Then
            txtG1a_1.Text = ldlR.NutritionRate
            optG1a2(ldlR.NutritionCode).Checked = True
            G1aIntegerInput.Value = ldlR.NutritionCount
        End If
        optG2a(ldlR.PainFrequencyCode).Checked = True
        Select Case ldlR.PainFrequencyCode
            Case 1, 2
                txtG2b_1.Text = ldlR.VasCode
                txtG2b_2.Text = ldlR.NrsCode
                txtG2b_3.Text = ldlR.FpsCode
                optG2c1(ldlR.PainReliefScore).Checked = True
                optG2c2(ldlR.PainReliefNote).Checked = True

        End Select
        optG3a(ldlR.SkinRiskScore).Checked = True
        optG3b(ldlR.SkinRiskCode).Checked = True

        optG4(ldlR.WoundCode).Checked = True
        optH1(ldlR.FallCode).Checked = True
        optH21a(ldlR.FallHistoryCode).Checked = True
        If ldlR.FallHistoryCode = 1 Then
            txtH21b_1.Text = ldlR.FallHistoryRate
            H21bDateTimeInput.Text = Set_Date(ldlR.FallHistoryNote)
        End If
        optH22(ldlR.FallRiskCode).Checked = True
        optH23a(ldlR.FallEnvironmentCode).Checked = True
        If ldlR.FallEnvironmentCode = 1 Then
            txtH23b_1.Text = ldlR.FallEnvironmentRate
            H23bDateTimeInput.Text = Set_Date(ldlR.FallEnvironmentNote)
        End If

        optH3a(ldlR.RestraintCode).Checked = True
        optH3b1(ldlR.RestraintDetail).Checked = True
        H3bInput.Value = ldlR.RestraintNote

        ''2022.02.04 욕창관련 추가
        If ldlR.RestraintCode = 1 Or ldlR.RestraintDetail = 1 Then
            optH4a(Val(ldlR.SafetyNoteA)).Checked = True
            optH4b(Val(ldlR.SafetyNoteB)).Checked = True
        End If
        ' Row 0 takes NeedsScores and row 1 takes NeedsDetails. Array indices 1 to 4 fill spread
        ' columns 1 to 4.
        For nInx = 0 To 1
            Dim nSumryVal(1)() As Integer
            nSumryVal(0) = ldlR.NeedsScores
            nSumryVal(1) = ldlR.NeedsDetails
            For i As Integer = 1 To 4
                SpreadI1.Sheets(0).Cells(nInx, i).Value = nSumryVal(nInx)(i)
            Next
        Next
        optI2a(ldlR.CarerCode).Checked = True
        If ldlR.CarerCode = 1 Then
            dtiI2b.Text = Set_Date(ldlR.CarerNote)
        End If
        optI3(ldlR.FamilyCode).Checked = True
        For nInx = 1 To 5
            If ldlR.SupportScores(nInx) = 1 Then chkI4(nInx).Checked = True
        Next
        For nInx = 1 To 8
            If ldlR.ServiceScores(nInx) = 1 Then chkI5(nInx).Checked = True
        Next

        If ldlR.ServiceScores(4) = 1 Then
            chkI5d_1.Checked = IIf(ldlR.ServiceDayCode = 1, True, False)
            chkI5d_2.Checked = IIf(ldlR.ServiceDayNote = 1, True, False)
        End If
        If ldlR.ServiceScores(5) = 1 Then
            chkI5e_1.Checked = IIf(ldlR.ServiceEndCode = 1, True, False)
            chkI5e_2.Checked = IIf(ldlR.ServiceEndNote = 1, True, False)
        End If


        optJ1(ldlR.DischargePlanCode).Checked = True
        optJ2(ldlR.DischargeReadiness).Checked = True
        optJ3(ldlR.DischargeTarget).Checked = True
        optJ4(ldlR.DischargeNotes).Checked = True
        ' Only items 1 to 11 are shown. The upgrade moved old item 12 into 11.
        For nInx = 1 To 11
            If ldlR.ScoreRecords(nInx) = 1 Then
                If nInx = 1 Then
                    K1aIntegerInput.Value = ldlR.ScoreRecordCode
                End If
                chkK1(nInx).Checked = True
            End If
        Next
        If ldlR.ScoreRecords(5) = 1 Then
            txtK1e_1.Text = ldlR.ScoreRecordRate
            txtK1e_2.Text = ldlR.ScoreRecordNote
        End If
        If ldlR.ScoreRecords(9) = 1 Then
            optK1i1(ldlR.ScoreRecordFlag1).Checked = True
            optK1i2(ldlR.ScoreRecordFlag2).Checked = True
        End If

        txtK2.Text = ldlR.SummaryCode

        If CompareLoad = False Then
            ' The end flag is restored only on a normal load, not on repeat or comparison loads.
            If Not nRepeat And Trim(ldlR.Etc6) = "1" Then
                If Not _mainForm Is Nothing Then
                    _mainForm.chkEnd.Checked = True
                End If
            End If
        End If

        txtChamgo.Text = ldlR.Etc8

        '서명관련
        If UCase(WSREC.Setup240) = "Y" And nRepeat = False Then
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


        SetAdlTextBoxes(ldlR.ActivityScores)

        ' This always returns True. An invalid stored code fails by exception rather than by
        ' returning False.
        LtcDRGDisplay = True

    End Function

    ''' <summary>
    ''' Returns False when the caller should stop, after a bad date or a No answer. goNext is set
    ''' only when both dates are empty and is otherwise left unchanged. Inx is used only in the
    ''' message labels.
    ''' </summary>
    Private Function E3GCheck(ByVal Symd As String,
                              ByVal Eymd As String,
                              ByVal Ibymd As String,
                              ByVal Startymd As String,
                              ByVal prevStartymd As String,
                              ByRef goNext As Boolean,
                              Optional ByRef over14Day As Boolean = False,
                              Optional Inx As Integer = 0) As Boolean

        If Trim(Symd) = "" And Trim(Eymd) = "" Then '''' 삽입일자 없고 제거일자 없으면
            goNext = True
            Return True
        End If

        Dim bDateCheck As Boolean = False
        Dim tSTR As String
        Dim tETR As String

        '시작일자 체크
        If Trim(Symd) <> "" Then
            ' Val drops the string and the mask adds dashes, so 20220311 becomes "2022-03-11".
            ' IsDate then rejects values such as month 13.
            tSTR = Format(Val(Symd), "0000-00-00")

            If Not IsDate(tSTR) Then
                Msg("g-" & Inx & "-1 삽입일자가 잘 못 입력되었습니다.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If
            ''2021-04-24  삽입일이 욕창 발생이전일 경우  - 평가일 >= 삽입일 >= 욕창발생일
            If Trim(Symd) > Trim(Startymd) Or
            (Trim(Symd) < Trim(prevStartymd) AndAlso Strings.Left(Symd, 6) <> Strings.Left(prevStartymd, 6)) Then
                ' The default button is No, so pressing Enter cancels. Answering Yes continues but
                ' skips the over-14-day check below.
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

            ' Unlike the insertion check, the removal date gets no same-month allowance before
            ' prevStartymd.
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

        ' This hard error comes after the confirmation prompts, so the user may answer Yes to a
        ' prompt and still be rejected. An empty insertion date never trips it.
        If Trim(Eymd) <> "" AndAlso Trim(Symd) > Trim(Eymd) Then
            Msg("g-" & Inx & " 삽입일자가 제거일자보다 큽니다.!!", MessageBoxButtons.OK, 1, "")
            Return False

        End If

        ' When the user overrode a date warning, over14Day is not assigned and keeps the caller's
        ' value.
        If bDateCheck = False Then
            Dim tStartymd As String = Symd
            Dim tEndymd As String = Eymd


            ' A missing insertion date counts from the period start, and a missing removal date
            ' counts to Startymd. For example, 20220301 with no removal date and Startymd 20220320
            ' is measured from 20220301 to 20220320.
            If Trim(tStartymd) = "" Then tStartymd = prevStartymd
            If Trim(tEndymd) = "" Then tEndymd = Startymd

            Dim yyyy As Integer = insDayCalculate(tStartymd, tEndymd, True)

            over14Day = yyyy > 14

        End If


        Return True

    End Function

End Class
End Namespace
