' Turns the patient assessment control's inputs and the current patient key into an
' emrLtcDrgListRecord, and keeps dependent inputs consistent while the user edits.
' patRecordSetting copies identifying fields from ADKey, then reads option groups, spreads,
' check-box groups and text boxes section by section. It stops at the first invalid value with a
' message and a False result. The Gubun, B1 and C6a event handlers reset and disable inputs that
' depend on an earlier answer, and patRecordSetting reads those inputs only under the matching
' answer, so the two sides must change together.
Imports ComPublic.clsStruct
Imports FarPoint.Win.Spread
Imports cspModCommon.modCommon
Namespace dalnoRen
Partial Public Class 환자평가표
    Inherits UserControl
    Implements ILtcDrgFuns

    ''' <summary>
    ''' ldlR is replaced with a fresh record before any check, so on a False return the caller is
    ''' left holding a partly filled record. Each failure shows a message, mostly through
    ''' frmLtcDRG.ErrCheck with the offending control, and returns at once, so later sections are
    ''' not read.
    ''' </summary>
    Public Function patRecordSetting(ByRef ldlR As Structures.emrLtcDrgListRecord) As Boolean Implements ILtcDrgFuns.patRecordSetting
        ' Reads one spreadsheet row from sCol through eCol into a new array whose upper bound is
        ' arrLength. The counter is bumped before each write, so values land from index 1 and
        ' index 0 stays 0. The span eCol - sCol + 1 must not exceed arrLength. Example: sCol 1,
        ' eCol 4, arrLength 4 puts columns 1 to 4 into slots 1 to 4. Val turns a non-numeric cell
        ' into 0.
        Dim RecordValue = Function(Sv As SheetView, Row As Integer, sCol As Integer, eCol As Integer, arrLength As Integer)
                              Dim cnt As Integer
                              Dim rValues(arrLength) As Integer
                              With Sv
                                  For col As Integer = sCol To eCol
                                      cnt += 1
                                      rValues(cnt) = Val(.Cells(Row, col).Value)
                                  Next
                              End With
                              Return rValues
                          End Function

        ldlR = New Structures.emrLtcDrgListRecord

        With ldlR
            .init()
            .Saup = ADKey.Saup
            ' YoyangKiho comes from the WKSREC entry for the current Saup. For Yuhyung "08" it is
            ' replaced by SYoyangNo with "0" appended, so a 7-character SYoyangNo gives 8
            ' characters.
            .YoyangKiho = WKSREC(Val(ADKey.Saup)).Yoyangno
            If Trim(ADKey.Yuhyung) = "08" Then .YoyangKiho = WKSREC(ADKey.Saup).SYoyangNo & "0"
            .Chart = ADKey.Chart
            .Yuhyung = ADKey.Yuhyung
            .Fibymd = ADKey.Fibymd
            .Ibymd = ADKey.Ibymd
            .Startymd = ADKey.Startymd
            .Jinchal = ADKey.Jinchal
            .Suname = ADKey.Suname
            .Sex = ADKey.Sex
            .Nai = ADKey.Nai
            .Jumin = ADKey.Jumin
            .Byungsil = ADKey.Byungsil


            .Tester = Trim(txtTester.Text)
            ' The assessment date comes from the main form's picker as an 8-digit yyyyMMdd string.
            .Ymd = Format(frmLtcDRG.dtpYmd.Value, "yyyyMMdd")

            ' The identity checks require a tester, a YoyangKiho that is all digits with 7 or 8
            ' characters, and a Jumin that is all digits with exactly 13 characters. They run
            ' before any section is read.
            If Trim(.Tester) = "" Then
                frmLtcDRG.ErrCheck("환자평가표의 평가자를 입력하세요.!!", txtTester, 0)
                Return False
            ElseIf Not IsNumeric(.YoyangKiho) Or Len(.YoyangKiho) < 7 Or Len(.YoyangKiho) > 8 Then
                Msg("요양기호 입력이 잘 못 되었습니다.!!" & vbCrLf & _
                    "환경설정(사업자)를 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                Return False
            ElseIf Not IsNumeric(.Jumin) Or Len(.Jumin) <> 13 Then
                MsgBox("주민번호 입력이 잘 못 되었습니다.!!" & vbCrLf & _
                       "인적사항을 확인하세요.!!", MsgBoxStyle.Information, "샘 플 상 사 (주)")
                Return False
            End If


            '1.Gubun
            .Gubun = RValue(Opt("A5"))
            ' Stay and EducationLevelCode are read only for Gubun "1". Otherwise they keep their init values,
            ' matching GubunEnabled, which disables those groups.
            If Trim(.Gubun) = "1" Then
                '입원경로
                .Stay = RValue(Opt("A7"))
                '근무경로
                .EducationLevelCode = RValue(Opt("A8"))
            End If

            '2.
            If Not IsNumeric(txtA9H.Text) Then
                frmLtcDRG.ErrCheck("혈압(수축기)이 입력되지 않았습니다.!!", txtA9H, 0)
                Return False
            ElseIf Not IsNumeric(txtA9L.Text) Then
                frmLtcDRG.ErrCheck("혈압(이완기)이 입력되지 않았습니다.!!", txtA9L, 0)
                Return False
            End If
            ' Both pressures must first be numeric, and then each must lie in 1 to 999. For
            ' example, 120/80 passes, while 0 or 1000 in either box fails and is reported against
            ' that box.
            .BPHigh = Val(txtA9H.Text)
            .BPLow = Val(txtA9L.Text)
            If .BPHigh < 1 Or .BPHigh > 999 Then
                frmLtcDRG.ErrCheck("혈압(수축기)이 유효값(1~999)을 벗어났습니다.!!", txtA9H, 0)
                Return False
            ElseIf .BPLow < 1 Or .BPLow > 999 Then
                frmLtcDRG.ErrCheck("혈압(이완기)이 유효값(1~999)을 벗어났습니다.!!", txtA9L, 0)
                Return False
            End If

            '3. B1
            .ComaCode = RValue(Opt("B1"))
            ' The B2 and C fields are read only when ComaCode is 0. optB1_1 clears and disables
            ' the same controls, so otherwise they keep their init values.
            If .ComaCode = 0 Then
                '3.1.B2
                .DeliriumCode = RValue(Opt("B2"))

                '6.인지능력구매
                .ShortTermMemoryCode = RValue(Opt("C1"))
                .DecisionMakingCode = RValue(Opt("C2"))
                .MakeUnderstoodCode = RValue(Opt("C3"))
                .VerbalExpressionCode = RValue(Opt("C4"))
                ' Rows 0 to 13 of sprC5 fill slots 1 to 14, with each row read through SpreadValue
                ' over columns 1 to 4. Slot 0 is not written here.
                For ix As Integer = 1 To 14
                    .BehaviorSymptomFrequencies(ix) = SpreadValue(sprC5, ix - 1, 1, 4)
                Next
                .KmmseTestedCode = RValue(Opt("C6A"))
                ' The K-MMSE score and date are required only when code "1" is chosen. The score
                ' must be numeric and within 0 to 99. The date must pass IsDate on the picker
                ' text, and its dashes are stripped for storage.
                If Trim(.KmmseTestedCode) = "1" Then
                    If Not IsNumeric(txtC6b_1.Text) Then
                        frmLtcDRG.ErrCheck("K-MMSE점수가 입력되지 않았습니다.!!", txtC6b_1, 1)
                        Return False
                    Else
                        .KmmseScore = txtC6b_1.Text
                    End If
                    If .KmmseScore < 0 Or .KmmseScore > 99 Then
                        frmLtcDRG.ErrCheck("K-MMSE점수가 유효값(0~99)을 벗어났습니다.!!", txtC6b_1, 1)
                        Return False
                    End If
                    If Not IsDate(dtiC6b_2.Text) Then
                        frmLtcDRG.ErrCheck("K-MMSE검사일자가 잘 못 입력되었습니다.!!", dtiC6b_2, 1)
                        Return False
                    End If
                    .KmmseTestDate = Replace(dtiC6b_2.Text, "-", "")
                End If
            End If

            '7.환자평가
            For ix As Integer = 1 To 10
                ' Rows 0 to 9 of sprD map to ActivityScores slots 1 to 10, with each row read over
                ' columns 1 to 6.
                .ActivityScores(ix) = SpreadValue(sprD, ix - 1, 1, 6)
            Next

            .ActivityCode = RValue(Opt("D11"))
            .AdlImprovableCode = RValue(Opt("D12A"))
            .AdlSlowButAbleCode = RValue(Opt("D12B"))
            .AdlAmPmVariesCode = RValue(Opt("D12C"))

            .BowelContinenceCode = RValue(Opt("E1"))
            .BladderContinenceCode = RValue(Opt("E2"))
            .ContinenceAidFlags = BuildCheckFlags(GetCheckBoxesByGroup("E3"), 8)

            ' ReDim Preserve resets the upper bound of the F1 flags to 28 while keeping the
            ' existing values, so indexes BuildCheckFlags did not fill hold the element default.
            ' Flag 1 opens the glucose and HbA1c sub-items.
            .DiseaseFlags = BuildCheckFlags(GetCheckBoxesByGroup("F1"), 23)
            ReDim Preserve .DiseaseFlags(28)
            If .DiseaseFlags(1) = 1 Then
                .GlucoseTestCode = RValue(Opt("F1A1A"))
                If .GlucoseTestCode = 1 Then
                    ' A blank or non-numeric glucose box counts as 0 rather than as an error. The
                    ' pair is rejected only when both values end up 0. Example: fasting empty and
                    ' post-meal 140 gives 0 and 140, which passes.
                    If Not IsNumeric(txtF1a1b_1.Text) Then
                        .FastingGlucose = 0
                    Else
                        .FastingGlucose = txtF1a1b_1.Text
                    End If
                    If .FastingGlucose < 0 Or .FastingGlucose > 999 Then
                        frmLtcDRG.ErrCheck("당뇨(공복시혈당)검사 결과값이 유효값(0~999)을 벗어났습니다.!!", txtF1a1b_1, 3)
                        Return False
                    End If
                    If Not IsNumeric(txtF1a1b_2.Text) Then
                        .PostprandialGlucose = 0
                    Else
                        .PostprandialGlucose = txtF1a1b_2.Text
                    End If
                    If .PostprandialGlucose < 0 Or .PostprandialGlucose > 999 Then
                        frmLtcDRG.ErrCheck("당뇨(식후2시간혈당)검사 결과값이 유효값(0~999)을 벗어났습니다.!!", txtF1a1b_2, 3)
                        Return False
                    End If

                    If .FastingGlucose = 0 And .PostprandialGlucose = 0 Then
                        frmLtcDRG.ErrCheck("당뇨 `공복시혈당`이나 `식후2시간혈당`중 하나는 입력해야 합니다.!!", txtF1a1b_1, 3)
                        Return False
                    End If
                End If

                .HbA1cTestCode = RValue(Opt("F1A2A"))
                If .HbA1cTestCode = 1 Then
                    ' Unlike glucose, HbA1c must be numeric and between 0.1 and 99.9, so a blank
                    ' box fails.
                    If Not IsNumeric(txtF1a2b_1.Text) Then
                        frmLtcDRG.ErrCheck("당뇨(당화혈색소)검사 결과값이 잘못 되었습니다.!!", txtF1a2b_1, 3)
                        Return False
                    Else
                        .HbA1cValue = txtF1a2b_1.Text
                    End If
                    If .HbA1cValue < 0.1 Or .HbA1cValue > 99.9 Then
                        frmLtcDRG.ErrCheck("당뇨(당화혈색소)검사 결과값이 유효값(0.1~99.9)을 벗어났습니다.!!", txtF1a2b_1, 3)
                        Return False
                    End If
                    .HbA1cTestDate = Replace(dtiF1a2b_2.Text, "-", "")
                    ' The stripped digits are put back into dashed form with Format(Val(...),
                    ' "0000-00-00"), so YYYYMMDD becomes YYYY-MM-DD before IsDate checks it. The
                    ' stored value stays free of dashes.
                    If Not IsDate(Format(Val(.HbA1cTestDate), "0000-00-00")) Then
                        frmLtcDRG.ErrCheck("당뇨(당화혈색소)검사 검사일자가 잘못 입력되었습니다.!!", dtiF1a2b_2, 3)
                        Return False
                    End If
                End If
            End If
            .NutritionDisorderFlags = BuildCheckFlags(GetCheckBoxesByGroup("F2"), 8)

            .HealthProblemFlags = BuildCheckFlags(GetCheckBoxesByGroup("G1"), 5)
            ' After BuildCheckFlags fills five G1 flags, the upper bound is reset to 7 and the
            ' existing values are kept.
            ReDim Preserve .HealthProblemFlags(7)
            ' Rows 0, 1 and 2 of sprG2 supply the three pain values, each read over columns 1 to
            ' 3.
            .PainFrequencyCode = SpreadValue(sprG2, 0, 1, 3)
            .G2_b = SpreadValue(sprG2, 1, 1, 3)
            .PainReliefCode = SpreadValue(sprG2, 2, 1, 3)
            .FallPast30DaysCode = RValue(Opt("G3A"))
            .Fall31To180DaysCode = RValue(Opt("G3B"))
            .TerminalIllnessCode = RValue(Opt("G4"))
            .SwallowingDifficultyCode = RValue(Opt("H1"))
            .WeightMeasuredCode = RValue(Opt("H21A"))
            ' When the measured code is 1, the weight must be a number in 0.1 to 999.9. Its date
            ' is checked in the same way as the HbA1c date.
            If .WeightMeasuredCode = 1 Then
                If Not IsNumeric(txtH21b_1.Text) Then
                    frmLtcDRG.ErrCheck("체중 입력이 잘 못되었습니다.!!", txtH21b_1, 4)
                    Return False
                Else
                    .BodyWeight = (txtH21b_1.Text)
                End If
                If .BodyWeight < 0.1 Or .BodyWeight > 999.9 Then
                    frmLtcDRG.ErrCheck("체중이 유효값(0.1~999.9)을 벗어났습니다.!!", txtH21b_1, 4)
                    Return False
                End If
                .WeightMeasureDate = Replace(dtiH21b_2.Text, "-", "")
                If Not IsDate(Format(Val(.WeightMeasureDate), "0000-00-00")) Then
                    frmLtcDRG.ErrCheck("체중측정일자가 잘 못 입력되었습니다.!!", dtiH21b_2, 4)
                    Return False
                End If
            End If

            .WeightLossCode = RValue(Opt("H22"))
            .ParenteralNutritionCode = RValue(Opt("H3A"))
            .TubeFeedingCode = RValue(Opt("H3B"))
            ' The intake codes are read only when the parenteral or tube feeding code is 1.
            ' Otherwise they keep what init set.
            If .ParenteralNutritionCode = 1 Or .TubeFeedingCode = 1 Then
                .CalorieIntakeCode = RValue(Opt("H4A"))
                .FluidIntakeCode = RValue(Opt("H4B"))
            End If

            ' Rows 0 and 1 of the first Item1Spread sheet, over columns 1 to 4, become arrays
            ' holding those four values in slots 1 to 4.
            .PressureUlcerCounts = RecordValue(Item1Spread.Sheets(0), 0, 1, 4, 4)
            .VascularUlcerCounts = RecordValue(Item1Spread.Sheets(0), 1, 1, 4, 4)
            .NewPressureUlcerCode = RValue(Opt("I2A"))
            If .NewPressureUlcerCode = 1 Then
                .NewPressureUlcerDate = Replace(Item2bDateTime.Text, "-", "")
                If Not IsDate(Format(Val(.NewPressureUlcerDate), "0000-00-00")) Then
                    frmLtcDRG.ErrCheck("욕창 발생일자가 잘 못 입력되었습니다.!!", Item2bDateTime, 4)
                    Return False
                End If
            End If

            .PressureUlcerHistoryCode = RValue(Opt("I3"))
            .OtherSkinProblemFlags = BuildCheckFlags(GetCheckBoxesByGroup("I4"), 5)
            ' When skin-problem flag 2 is set, at least one lesion site, foot or non-foot, must be
            ' checked. The site codes are assigned only inside this branch.
            If .OtherSkinProblemFlags(2) = 1 Then
                .OpenLesionFootCode = IIf(Item4bCheck1.Checked, 1, 0)
                .OpenLesionNonFootCode = IIf(Item4bCheck2.Checked, 1, 0)
                If .OpenLesionFootCode = 0 And .OpenLesionNonFootCode = 0 Then
                    frmLtcDRG.ErrCheck("개방성피부병변이 체크되었을때는 피부병변부위 1.발 2.발이외중 하나는 선택하여야 합니다.!!", Item4bCheck1, 4)
                    Return False
                End If
            End If

            .SkinTreatmentFlags = BuildCheckFlags(GetCheckBoxesByGroup("I5"), 7)
            ' Treatment flags 4 and 5 each require at least one dressing site, checked the same
            ' way as the lesion sites above, and their site codes are likewise set only when the
            ' flag is 1.
            If .SkinTreatmentFlags(4) = 1 Then
                .UlcerDressingFootCode = IIf(Item5dCheck1.Checked, 1, 0)
                .UlcerDressingNonFootCode = IIf(chkI5d_2.Checked, 1, 0)
                If .UlcerDressingFootCode = 0 And .UlcerDressingNonFootCode = 0 Then
                    frmLtcDRG.ErrCheck("피부궤양(욕창및울혈성궤양)이 체크되었을때는 드레싱부위 1.발 2.발이외중 하나는 선택하여야 합니다.!!", Item5dCheck1, 4)
                    Return False
                End If
            End If
            If .SkinTreatmentFlags(5) = 1 Then
                .OtherDressingFootCode = IIf(chkI5e_1.Checked, 1, 0)
                .OtherDressingNonFootCode = IIf(chkI5e_2.Checked, 1, 0)
                If .OtherDressingFootCode = 0 And .OtherDressingNonFootCode = 0 Then
                    frmLtcDRG.ErrCheck("피부궤양(욕창및울혈성궤양)이외가 체크되었을때는 드레싱부위 1.발 2.발이외중 하나는 선택하여야 합니다.!!", chkI5e_1, 4)
                    Return False
                End If
            End If

            .InjectionFrequencyCode = RValue(Opt("J1"))
            .SpecialTreatmentFlags = BuildCheckFlags(GetCheckBoxesByGroup("K1"), 12)

            ' K-2.전문재활치료를 주당 20분 이상 실시일수
            If Trim(txtK2.Text) = "" Then
                ' A blank box is written back to the control as 0, so the user sees 0 and the
                ' value then passes the numeric check.
                txtK2.Text = 0
            End If
            If Not IsNumeric(txtK2.Text) Then
                frmLtcDRG.ErrCheck("전문재활치료를 실시일수 입력이 잘 못되었습니다.!!", txtK2, 5)
                Return False
            End If
            .RehabTherapyDays = txtK2.Text
            ' The value is a count of days per week, so only 0 to 7 is accepted. For example, 8
            ' fails.
            If .RehabTherapyDays < 0 Or .RehabTherapyDays > 7 Then
                frmLtcDRG.ErrCheck("전문재활치료를 실시일수가 유효값(0~7)을 벗어났습니다.!!", txtK2, 5)
                Return False
            End If


            .Etc8 = GetStr(Trim(txtChamgo.Text), 0)

            ' The signature values are taken from the Tag properties of the tester box and
            ' picSign0 as they stand, without any check.
            .nurSign = txtTester.Tag
            .inSign = picSign0.Tag

        End With
        Return True
    End Function

    Public Sub AutoDataSetting(Optional AutoCheck As Boolean = False) Implements ILtcDrgFuns.AutoDataSetting

    End Sub

    ''' <summary>
    ''' This key filter is shared by the pressure, K-MMSE score, glucose and K2 boxes, and each
    ''' passes its key event to CheckNum. The HbA1c and weight boxes are not in this list.
    ''' </summary>
    Private Sub txtA9_H_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtA9L.KeyPress, txtA9H.KeyPress, txtC6b_1.KeyPress, txtF1a1b_2.KeyPress, txtF1a1b_1.KeyPress, txtK2.KeyPress
        Call CheckNum(e)
    End Sub
    ''' <remarks>
    ''' 입원경로 및 근무 경로 활성화
    ''' </remarks>
    Private Sub optA5_0_CheckedChanged(sender As Object, e As EventArgs) Handles optA5_1.CheckedChanged, optA5_2.CheckedChanged, optA5_3.CheckedChanged
        ' CheckedChanged fires both for the button losing the check and for the button gaining it,
        ' so only the newly checked button goes on. This handler covers optA5_1 to optA5_3 and,
        ' unlike the B1 and C6a handlers, does not test FormLoadChk.
        If sender.Checked = False Then Exit Sub

        ' The enabled state of A7 and A8 follows optA5_1.Checked alone.
        Call GubunEnabled(optA5_1.Checked)
    End Sub

    ''' <summary>
    ''' A7 is reset to option 7 and A8 to option 6 on every call, whether enabling or disabling, so
    ''' switching Gubun discards earlier choices in both groups.
    ''' </summary>
    Private Sub GubunEnabled(tEnable As Boolean)
        optA7_7.Checked = True
        optA8_6.Checked = True
        grpA7.Enabled = tEnable
        grpA8.Enabled = tEnable
    End Sub

    Private Sub optB1_CheckedChanged(sender As Object, e As EventArgs) Handles optB1_0.CheckedChanged, optB1_1.CheckedChanged
        ' This resets B2, C1 to C4 and C6a to their _0 buttons, clears cell data in sprC5 from
        ' column 1 rightwards in every row, and blanks the K-MMSE score and date before setting
        ' Enabled on the listed controls. Checking optC6a_0 can raise optC6a_CheckedChanged, which
        ' disables the K-MMSE inputs and btnC6b. The loop then sets the score box and date picker
        ' to tEnable but leaves btnC6b as that handler left it.
        Dim EnableFunc =
            Sub(tEnable As Boolean)
                Dim optList As RadioButton() = {optB2_0, optC1_0, optC2_0, optC3_0, optC4_0, optC6a_0}
                For Each opts As RadioButton In optList
                    opts.Checked = True
                Next

                With sprC5.Sheets(0)
                    .ClearRange(0, 1, .RowCount, .ColumnCount - 1, True)
                End With

                txtC6b_1.Text = ""
                dtiC6b_2.Value = DateTime.MinValue

                Dim cList As Object() = {pnlB2, pnlC1, pnlC2, pnlC3, pnlC4, pnlC6, sprC5, txtC6b_1, dtiC6b_2}
                For Each sObj As Control In cList
                    sObj.Enabled = tEnable
                Next
            End Sub
        ' The handler is skipped while FormLoadChk is False and for the button losing its check.
        ' Both choices clear the dependent answers, but only optB1_1 disables them.
        If Not FormLoadChk OrElse sender.Checked = False Then Exit Sub
        Select Case sender.Name
            Case optB1_0.Name
                Call EnableFunc(True)

            Case optB1_1.Name
                Call EnableFunc(False)
                ' The tab jumps to tabiDE only when the button has focus, so a check set from code
                ' while focus is elsewhere does not move the tab.
                If sender.Focused Then tabPatient.SelectedTab = tabiDE
        End Select


    End Sub

    Private Sub sprC5_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles sprC5.ButtonClicked
        SpreadCheck(sender, e.Row, e.Column)
    End Sub

    Private Sub optC6a_CheckedChanged(sender As Object, e As EventArgs) Handles optC6a_0.CheckedChanged, optC6a_1.CheckedChanged
        If Not FormLoadChk OrElse sender.Checked = False Then Exit Sub

        ' Code 0 clears and disables the score, the date and btnC6b. Code 1 re-enables them and
        ' keeps whatever they held.
        If optC6a_0.Checked Then
            txtC6b_1.Text = ""
            dtiC6b_2.Value = DateTime.MinValue
            txtC6b_1.Enabled = False : dtiC6b_2.Enabled = False
            btnC6b.Enabled = False
            Exit Sub
        End If

        txtC6b_1.Enabled = True : dtiC6b_2.Enabled = True
        btnC6b.Enabled = True
    End Sub

    Private Sub sprD_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles sprD.ButtonClicked
        SpreadCheck(sender, e.Row, e.Column)
        ' ADLSet runs after SpreadCheck, so it sees the cell state that SpreadCheck leaves.
        ADLSet()
    End Sub
End Class
End Namespace
