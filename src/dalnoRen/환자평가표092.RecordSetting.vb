' Copies the patient keys held in ADKey and the answers on this form's controls into an
' emrLtcDrgListRecord, checking them section by section from the header through sections A to K.
' The work runs in one pass inside patRecordSetting, which implements ILtcDrgFuns and shares
' form-wide state with the rest of the partial class: ADKey, WKSREC, LusrR and _mainForm. A hard
' error reports through _mainForm.ErrCheck and returns False at once. A soft warning asks through
' Msg or MsgBox and stops only when the user answers No. The record is usable only when the method
' reaches its final Return True.
Imports FarPoint.Win.Spread.CellType

Namespace dalnoRen
Partial Public Class 환자평가표092
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls, ILtcDrgFuns

    ''' <summary>
    ''' Fills ldlR in place and returns True only if every check passes. On any False return, ldlR
    ''' holds whatever was set before the failing step, so its contents are partial.
    ''' </summary>
    Public Function patRecordSetting(ByRef ldlR As Structures.emrLtcDrgListRecord) As Boolean Implements ILtcDrgFuns.patRecordSetting
        ' Local helper that reads one sheet row into an Integer array. The array is declared with
        ' upper bound arrLength, so it has indexes 0 to arrLength, and V starts filling at index
        ' 1, leaving index 0 at 0. For example, sCol 1 to eCol 4 with arrLength 4 puts columns 1,
        ' 2, 3 and 4 into indexes 1 to 4. More columns than arrLength would run past the upper
        ' bound and throw.
        Dim sheetRowValues = Function(Sv As FarPoint.Win.Spread.SheetView, Row As Integer, sCol As Integer, eCol As Integer, arrLength As Integer)
                                 Dim V As Integer : Dim ary(arrLength) As Integer
                                 With Sv
                                     For I As Integer = sCol To eCol
                                         V = V + 1
                                         ' Val turns a blank or non-numeric cell into 0, so empty
                                         ' cells count as zero.
                                         ary(V) = Val(.Cells(Row, I).Value)
                                     Next
                                 End With
                                 Return ary
                             End Function
        ' Clears whatever the caller passed in. init then gives the fields their starting values,
        ' and later steps overwrite them only where a section applies.
        ldlR = Nothing
        With ldlR
            .init()

            .Saup = ADKey.Saup
            ' WKSREC is indexed by the numeric value of Saup. When Yuhyung is "08", the next line
            ' replaces that number with SYoyangNo followed by a "0".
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

            .doctorName = Trim(txtDoctor.Text)
            .prevMonthStart = ADKey.prevMonthStart
            .Tester = Trim(txtNurse.Text)

            ' The doctor name is checked before the evaluator name, so only the first missing one
            ' is reported.
            If Trim(.doctorName) = "" Then
                _mainForm.ErrCheck("환자평가표의 의사명을 입력하세요.!!", txtDoctor, 0)
                Return False
            ElseIf Trim(.Tester) = "" Then
                _mainForm.ErrCheck("환자평가표의 평가자를 입력하세요.!!", txtNurse, 0)
                Return False
            End If

            ' The logged-in user's ID goes into docUser only when Bu is "06". Every other Bu value
            ' files it under nurUser.
            If LusrR.Bu = "06" Then
                .docUser = LusrR.ID
            Else
                .nurUser = LusrR.ID
            End If

            ' The number must be numeric and 7 or 8 characters long. This catches a bad value from
            ' either branch above, including the one built with the extra "0".
            If Not IsNumeric(.YoyangKiho) Or Len(.YoyangKiho) < 7 Or Len(.YoyangKiho) > 8 Then Msg("요양기호 입력이 잘 못 되었습니다.!!" & vbCrLf & "환경설정(사업자)를 확인하세요.!!", MessageBoxButtons.OK, 1, "") : Return False

            If Not IsNumeric(.Jumin) Or Len(.Jumin) <> 13 Then MsgBox("주민번호 입력이 잘 못 되었습니다.!!" & vbCrLf & "인적사항을 확인하세요.!!", MsgBoxStyle.Information, "누 리 시 스 템") : Return False

            ' Ymd is the yyyyMMdd anchor for every later date check. All of those checks compare
            ' strings of equal length, so string order matches date order.
            .Ymd = Format(_mainForm.dtpYmd.Value, "yyyyMMdd")

            ' Val of the yyyyMMdd string, formatted with the "0000-00-00" mask, gives a dashed
            ' date string that converts to a Date. The 3-, 6- and 12-month cut-offs are then taken
            ' from that Date.
            Dim lsD1 As Date = Format(Val(.Ymd), "0000-00-00")
            ' AddMonths clamps to the last valid day, so the 31st going back to a 30-day month
            ' becomes the 30th. lsD12 serves as the cut-off for the CDR and GDS dates.
            Dim lsD12 As String = Format(lsD1.AddMonths(-12), "yyyyMMdd")

            .Pymd6 = Format(lsD1.AddMonths(-6), "yyyyMMdd")
            .Pymd3 = Format(lsD1.AddMonths(-3), "yyyyMMdd")

            .Gubun = RValue(optA5)
            ' Gubun "1" is the only case that reads Stay, EducationLevelCode and the A10 to A14 answers.
            ' Otherwise those fields keep their init values.
            If Trim(.Gubun) = "1" Then
                .Stay = RValue(optA7)
                .EducationLevelCode = RValue(optA8)
            End If

            ' Both fields are checked with IsNumeric before Val converts them. Without that check,
            ' Val of non-numeric text would give 0 and produce the range error instead of the "not
            ' entered" one.
            If Not IsNumeric(txtA9H.Text) Then _mainForm.ErrCheck("혈압(수축기)이 입력되지 않았습니다.!!", txtA9H, 0) : Return False
            If Not IsNumeric(txtA9L.Text) Then _mainForm.ErrCheck("혈압(이완기)이 입력되지 않았습니다.!!", txtA9L, 0) : Return False
            .BPHigh = Val(txtA9H.Text) : .BPLow = Val(txtA9L.Text)
            ' The systolic and diastolic values are each limited to 1 to 999. No ordering between
            ' the two is checked.
            If .BPHigh < 1 Or .BPHigh > 999 Then _mainForm.ErrCheck("혈압(수축기)이 유효값(1~999)을 벗어났습니다.!!", txtA9H, 0) : Return False
            If .BPLow < 1 Or .BPLow > 999 Then _mainForm.ErrCheck("혈압(이완기)이 유효값(1~999)을 벗어났습니다.!!", txtA9L, 0) : Return False


            If Trim(.Gubun) = "1" Then
                ' A checked control stores 1 and an unchecked one stores 0. The same pattern
                ' recurs for each flag array below.
                .HealthHabitFlags(1) = IIf(optA10a_1.Checked = True, 1, 0)
                .HealthHabitFlags(2) = IIf(optA10b_1.Checked = True, 1, 0)
                .HealthHabitFlags(3) = IIf(optA10c_1.Checked = True, 1, 0)
                .HealthHabitFlags(4) = IIf(optA10d_1.Checked = True, 1, 0)

                .LtcGradeApplicationCode = RValue(optA11)
                ' The A12 grade and service answers are read only for LtcGradeApplicationCode "5",
                ' and the A13 service intent only for "2" or "4".
                If Trim(.LtcGradeApplicationCode) = "5" Then
                    .LtcGradeCode = RValue(optA12a)
                    For I = 1 To 8
                        ' The eight service flags line up one to one with chkA12b(1) to
                        ' chkA12b(8).
                        .LtcServiceFlags(I) = IIf(chkA12b(I).Checked = True, 1, 0)
                    Next
                End If
                Select Case Trim(.LtcGradeApplicationCode)
                    Case "2", "4"
                        ' Only a checked box writes 1. An unchecked box leaves
                        ' LtcServiceIntentCode at its init value rather than writing 0.
                        If optA13_1.Checked = True Then .LtcServiceIntentCode = 1
                End Select
                .SocialScreeningFlags(1) = IIf(SectionA14Check.Checked = True, 1, 0)
                .SocialScreeningFlags(2) = IIf(optA14b_1.Checked = True, 1, 0)
                .SocialScreeningFlags(3) = IIf(optA14c_1.Checked = True, 1, 0)
                .SocialScreeningFlags(4) = IIf(optA14d_1.Checked = True, 1, 0)
                .SocialScreeningFlags(5) = IIf(optA14e_1.Checked = True, 1, 0)
                .SocialScreeningFlags(6) = IIf(optA14f_1.Checked = True, 1, 0)
                .SocialScreeningFlags(7) = IIf(optA14g_1.Checked = True, 1, 0)
            End If

            ' ComaCode 1 skips the whole B2 to C7 block, including the cognition test scores and
            ' dates.
            If optB1_1.Checked = True Then .ComaCode = 1
            If .ComaCode = 0 Then
                .DeliriumCode = RValue(optB2)
                .ShortTermMemoryCode = RValue(optC1)
                .DecisionMakingCode = RValue(optC2)
                .MakeUnderstoodCode = RValue(optC3)
                .VerbalExpressionCode = IIf(optC4_1.Checked = True, "1", "0")

                ' Sheet rows are zero-based while the flag array starts at 1, so row I - 1 fills
                ' slot I.
                For I = 1 To 14
                    .BehaviorSymptomFrequencies(I) = SpreadValue(SpreadC5, I - 1, 1, 4)
                Next

                .KmmseTestedCode = IIf(optC6a_1.Checked = True, "1", "0")
                If Trim(.KmmseTestedCode) = "1" Then
                    ' IsNumeric runs first so that the numeric comparisons below never see text.
                    If Not IsNumeric(txtC6b_1.Text) Then _mainForm.ErrCheck("K-MMSE점수가 입력되지 않았습니다.!!", txtC6b_1, 1) : Return False
                    .KmmseScore = txtC6b_1.Text
                    ' The score must lie between 0 and 99 inclusive.
                    If .KmmseScore < 0 Or .KmmseScore > 99 Then _mainForm.ErrCheck("K-MMSE점수가 유효값(0~99)을 벗어났습니다.!!", txtC6b_1, 1) : Return False
                    If Not IsDate(dtiC6b_2.Text) Then _mainForm.ErrCheck("K-MMSE검사일자가 잘 못 입력되었습니다.!!", dtiC6b_2, 1) : Return False
                    .KmmseTestDate = Replace(dtiC6b_2.Text, "-", "")
                    ' A test date older than Pymd6, or later than Ymd, only warns. Answering Yes
                    ' keeps the date; answering No aborts and passes the date control to ErrCheck
                    ' with an empty message.
                    If .KmmseTestDate < .Pymd6 Then
                        If Msg("K-MMSE검사일자가 6개월 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf & "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then _mainForm.ErrCheck("", dtiC6b_2, 1) : Return False
                    End If
                    If .KmmseTestDate > .Ymd Then
                        If Msg("K-MMSE검사일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then _mainForm.ErrCheck("", dtiC6b_2, 1) : Return False
                    End If
                End If

                .CdrTestedCode = IIf(optC7a_1.Checked = True, 1, 0)
                If Trim(.CdrTestedCode) = "1" Then
                    If Not IsNumeric(txtC7b_1.Text) Then _mainForm.ErrCheck("CDR점수가 입력되지 않았습니다.!!", txtC7b_1, 1) : Return False
                    .CdrScore = txtC7b_1.Text
                    ' CDR allows one decimal place, from 0 to 9.9. Its look-back window is 12
                    ' months (lsD12), unlike the 6-month window used for K-MMSE.
                    If .CdrScore < 0 Or .CdrScore > 9.9 Then _mainForm.ErrCheck("CDR점수가 유효값(0~9.9)을 벗어났습니다.!!", txtC7b_1, 1) : Return False
                    If Not IsDate(dtiC7b_2.Text) Then _mainForm.ErrCheck("CDR검사일자가 잘 못 입력되었습니다.!!", dtiC7b_2, 1) : Return False
                    .CdrTestDate = Replace(dtiC7b_2.Text, "-", "")
                    If .CdrTestDate < lsD12 Then
                        If Msg("CDR검사일자가 12개월 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf & "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then _mainForm.ErrCheck("", dtiC7b_2, 1) : Return False
                    End If
                    If .CdrTestDate > .Ymd Then
                        If Msg("CDR검사일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then _mainForm.ErrCheck("", dtiC7b_2, 1) : Return False
                    End If
                End If

                .GdsTestedCode = IIf(optC7c_1.Checked = True, 1, 0)
                If Trim(.GdsTestedCode) = "1" Then
                    If Not IsNumeric(txtC7d_1.Text) Then _mainForm.ErrCheck("GDS점수가 입력되지 않았습니다.!!", txtC7d_1, 1) : Return False
                    ' The GDS score is limited to 0 to 9 inclusive and uses the same 12-month
                    ' look-back as CDR.
                    .GdsScore = CSng(txtC7d_1.Text)
                    If .GdsScore < 0 Or .GdsScore > 9 Then _mainForm.ErrCheck("GDS점수가 유효값(0~9)을 벗어났습니다.!!", txtC7d_1, 1) : Return False
                    If Not IsDate(dtiC7d_2.Text) Then _mainForm.ErrCheck("GDS검사일자가 잘 못 입력되었습니다.!!", dtiC7d_2, 1) : Return False
                    .GdsTestDate = Replace(dtiC7d_2.Text, "-", "")
                    If .GdsTestDate < lsD12 Then
                        If Msg("GDS검사일자가 12개월 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf & "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then _mainForm.ErrCheck("", dtiC7d_2, 1) : Return False
                    End If
                    If .GdsTestDate > .Ymd Then
                        If Msg("GDS검사일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then _mainForm.ErrCheck("", dtiC7d_2, 1) : Return False
                    End If
                End If
            End If

            ' Ten rows of SpreadD, 0 to 9, fill ActivityScores(1) to (10). Unlike the C section,
            ' this block runs whether or not ComaCode is set.
            For I = 1 To 10
                .ActivityScores(I) = SpreadValue(SpreadD, I - 1, 1, 6)
            Next
            .ActivityCode = IIf(optD11_1.Checked = True, 1, 0)

            ' The ADL value is copied into both ADL and Etc11 only when the text is numeric.
            ' Otherwise both keep their init values.
            If IsNumeric(txtADL.Text) Then .ADL = txtADL.Text : .Etc11 = .ADL

            .BowelContinenceCode = RValue(optE1) : .BladderContinenceCode = RValue(optE2)

            ' anyChecked is reused below as the "any box checked" flag for each checkbox group, so
            ' each section resets it first.
            Dim anyChecked As Boolean = False
            ' Slots 1 to 7 mirror chkE3. Slot 8 is set below to 1 only when none of the seven is
            ' checked.
            For I = 1 To 7
                .ContinenceAidFlags(I) = IIf(chkE3(I).Checked = True, 1, 0)
                If .ContinenceAidFlags(I) = 1 Then anyChecked = True
            Next
            ' Etc12 defaults to "0". It is recomputed only when aid 7 is checked.
            .Etc12 = "0"
            If anyChecked = True Then
                ' Only aid 7 opens the catheter date grid of ten insert and remove pairs.
                If .ContinenceAidFlags(7) = 1 Then
                    anyChecked = False
                    For I = 1 To 10
                        ' A row whose text is not a valid date stores an empty string rather than
                        ' failing here. E3GCheck then judges each pair against the admission date,
                        ' the form date and prevMonthStart.
                        .CatheterInsertDates(I) = If(IsDate(SectionE3DateInput1(I).Text) = True, Replace(SectionE3DateInput1(I).Text, "-", ""), "")
                        .CatheterRemoveDates(I) = If(IsDate(dtiE3g_2(I).Text) = True, Replace(dtiE3g_2(I).Text, "-", ""), "")

                        Dim bothDatesEmpty As Boolean = False


                        ' A failed pair aborts at once and hands that row's insert-date control to
                        ' ErrCheck.
                        If E3GCheck(.CatheterInsertDates(I), .CatheterRemoveDates(I), .Ibymd, .Ymd, .prevMonthStart, bothDatesEmpty, False, I) = False Then _mainForm.ErrCheck("", SectionE3DateInput1(I), 2) : Return False

                        ' After the loop, anyChecked is False only if E3GCheck left bothDatesEmpty True for
                        ' all ten rows. That case asks the user to confirm before going on.
                        If bothDatesEmpty = False Then anyChecked = True
                    Next
                    If anyChecked = False Then
                        ' Reached when every row left bothDatesEmpty True. Answering No aborts,
                        ' while Yes goes on with all dates blank.
                        If MsgBox("유치도뇨관 삽입/제거일자가 입력되지 않았습니다.!!" & vbCrLf & vbCrLf & "그래도, 계속하시겠습니까?", MsgBoxStyle.YesNo, "누 리 시 스 템") = MsgBoxResult.No Then _mainForm.ErrCheck("", SectionE3DateInput1(1), 2) : Return False
                    End If
                    ' Val turns blank text into 0 days.
                    .CatheterOtherDays = Val(txtE3g_11.Text)

                    ' Etc12 becomes "1" or "0" from is14DayOver over the full ten-row date arrays.
                    .Etc12 = If(is14DayOver(.CatheterInsertDates, .CatheterRemoveDates, .Ibymd, .Ymd, .prevMonthStart) = True, "1", "0")

                End If
                .ContinenceAidFlags(8) = 0
            Else
                .ContinenceAidFlags(8) = 1
            End If


            .VoidingDiaryCode = If(optE4a_1.Checked = True, 1, 0)
            If .VoidingDiaryCode = 1 Then
                ' The day count comes from the numeric input control's Value, not from text.
                .VoidingDiaryDays = E4bIntegerInput.Value
                ' When VoidingDiaryCode is 1, the day count must be positive.
                If .VoidingDiaryDays <= 0 Then _mainForm.ErrCheck("배뇨일지 작성일수를 입력하세요.!!", E4bIntegerInput, 2) : Return False
            End If

            anyChecked = False
            For I = 1 To 27
                .DiseaseFlags(I) = IIf(chkF1(I).Checked = True, 1, 0)
                If .DiseaseFlags(I) = 1 Then anyChecked = True
            Next
            ' Slot 28 is the "none of the above" marker. For example, with only chkF1(3) checked,
            ' anyChecked becomes True and slot 28 is 0. With nothing checked, slot 28 is 1.
            .DiseaseFlags(28) = IIf(anyChecked = True, 0, 1)
            ' The diabetes lab fields are read only when DiseaseFlags(1) is set.
            If .DiseaseFlags(1) = 1 Then
                .GlucoseTestCode = IIf(optF1a1a_1.Checked = True, "1", "0")
                If .GlucoseTestCode = 1 Then
                    ' Non-numeric text is skipped, so the glucose value keeps its init value. The
                    ' rule that at least one of the two glucose values is non-zero then stops a
                    ' form with both left empty.
                    If IsNumeric(txtF1a1b_1.Text) Then .FastingGlucose = txtF1a1b_1.Text
                    If .FastingGlucose < 0 Or .FastingGlucose > 999 Then _mainForm.ErrCheck("당뇨(공복시혈당)검사 결과값이 유효값(0~999)을 벗어났습니다.!!", txtF1a1b_1, 3) : Return False
                    If IsNumeric(txtF1a1b_2.Text) Then .PostprandialGlucose = txtF1a1b_2.Text
                    If .PostprandialGlucose < 0 Or .PostprandialGlucose > 999 Then _mainForm.ErrCheck("당뇨(식후2시간혈당)검사 결과값이 유효값(0~999)을 벗어났습니다.!!", txtF1a1b_2, 3) : Return False
                    If .FastingGlucose = 0 And .PostprandialGlucose = 0 Then _mainForm.ErrCheck("당뇨 `공복시혈당`이나 `식후2시간혈당`중 하나는 입력해야 합니다.!!", txtF1a1b_1, 3) : Return False
                End If

                .HbA1cTestCode = IIf(optF1a2a_1.Checked = True, "1", "0")
                If .HbA1cTestCode = 1 Then
                    If Not IsNumeric(txtF1a2b_1.Text) Then _mainForm.ErrCheck("당뇨(당화혈색소)검사 결과값이 잘못 되었습니다.!!", txtF1a2b_1, 3) : Return False
                    .HbA1cValue = txtF1a2b_1.Text
                    ' The bounds are exclusive, so 0 and 99.9 are rejected and the accepted range
                    ' is 0.1 to 99.8 at one decimal place.
                    If Not (.HbA1cValue > 0 And .HbA1cValue < 99.9) Then _mainForm.ErrCheck("당뇨(당화혈색소)검사 결과값이 유효값(0.1~99.8)을 벗어났습니다.!!", txtF1a2b_1, 3) : Return False
                    .HbA1cTestDate = Replace(SectionF1DateInput2.Text, "-", "")
                    ' The stripped text is rebuilt as a dashed date and checked. Empty text
                    ' becomes Val 0, which does not form a valid date, so it is rejected.
                    If Not IsDate(Format(Val(.HbA1cTestDate), "0000-00-00")) Then _mainForm.ErrCheck("당뇨(당화혈색소)검사 검사일자가 잘못 입력되었습니다.!!", SectionF1DateInput2, 3) : Return False
                    ' HbA1c uses the 3-month cut-off Pymd3.
                    If .HbA1cTestDate < .Pymd3 Then
                        If Msg("당뇨(당화혈색소)검사 검사일자가 3개월 이전으로 입력되었습니다.!!" & vbCrLf & "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then _mainForm.ErrCheck("", SectionF1DateInput2, 3) : Return False
                    End If
                    If .HbA1cTestDate > .Ymd Then
                        If Msg("당뇨(당화혈색소)검사 검사일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then _mainForm.ErrCheck("", SectionF1DateInput2, 3) : Return False
                    End If
                End If
            End If

            anyChecked = False
            For I = 1 To 7
                .NutritionDisorderFlags(I) = IIf(chkF2(I).Checked = True, 1, 0)
                If .NutritionDisorderFlags(I) = 1 Then anyChecked = True
            Next
            ' Slot 8 marks that no nutrition disorder is checked, by the same rule as
            ' DiseaseFlags(28).
            .NutritionDisorderFlags(8) = IIf(anyChecked = True, 0, 1)

            anyChecked = False
            For I = 1 To 5
                .HealthProblemFlags(I) = IIf(chkG1(I).Checked = True, 1, 0)
                If .HealthProblemFlags(I) = 1 Then anyChecked = True
            Next
            ' Slot 6 marks that no health problem is checked.
            .HealthProblemFlags(6) = IIf(anyChecked = True, 0, 1)

            If .HealthProblemFlags(1) = 1 Then
                If Not IsNumeric(txtG1a_1.Text) Then _mainForm.ErrCheck("체온 정보가 입력되지 않았습니다.!!", txtG1a_1, 3) : Return False
                .BodyTemperature = txtG1a_1.Text
                ' A temperature below 30 or at 45 and above only warns. The hard limit on the
                ' following line still rejects anything outside 0 to 99.8.
                If .BodyTemperature < 30 Then
                    If Msg("체온입력값이 30미만으로 입력되었습니다." & vbCrLf & vbCrLf & " 계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then _mainForm.ErrCheck("", txtG1a_1, 3) : Return False
                End If
                If .BodyTemperature >= 45 Then
                    If Msg("체온입력값이 45이상으로 입력되었습니다." & vbCrLf & vbCrLf & " 계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then _mainForm.ErrCheck("", txtG1a_1, 3) : Return False
                End If
                If Not (.BodyTemperature >= 0 And .BodyTemperature < 99.9) Then _mainForm.ErrCheck("체온 유효값(0~99.8)이 벗어났습니다.!!", txtG1a_1, 3) : Return False
                .FeverWorkupCode = If(optG1a2_1.Checked = True, 1, 0)
                .FeverDays = G1aIntegerInput.Value
                ' When HealthProblemFlags(1) is set, fever days must be positive.
                If .FeverDays <= 0 Then _mainForm.ErrCheck("발열 일수를 입력하세요.!!", G1aIntegerInput, 3) : Return False
            End If

            .PainFrequencyCode = RValue(optG2a)
            ' The pain scores are read only for frequency codes "1" and "2". For other codes, VAS,
            ' NRS, FPS and both treatment codes keep their init values.
            Select Case Trim(.PainFrequencyCode)
                Case "1", "2"
                    ' Val turns an empty box into 0, and 0 counts as not entered in the rules
                    ' below.
                    .VasCode = Val(txtG2b_1.Text)
                    If .VasCode < 0 Or .VasCode > 10 Then _mainForm.ErrCheck("시각통증등급(VAS) 점수가 유효값(0~10)을 벗어났습니다.!!", txtG2b_1, 3) : Return False
                    .NrsCode = Val(txtG2b_2.Text)
                    If .NrsCode < 0 Or .NrsCode > 10 Then _mainForm.ErrCheck("숫자통증등급(NRS) 점수가 유효값(0~10)을 벗어났습니다.!!", txtG2b_2, 3) : Return False
                    .FpsCode = Val(txtG2b_3.Text)
                    If .FpsCode < 0 Or .FpsCode > 5 Then _mainForm.ErrCheck("얼굴통증등급(FPS) 점수가 유효값(1, 2, 3, 4, 5)을 벗어났습니다.!!", txtG2b_3, 3) : Return False
                    ' At least one score must be above zero.
                    If .VasCode <= 0 And .NrsCode <= 0 And .FpsCode <= 0 Then Msg("통증 등급을 입력하셔야 합니다.!!", MessageBoxButtons.OK, 1, "") : Return False
                    Dim V As Integer = 0
                    If .VasCode > 0 Then V = V + 1
                    If .NrsCode > 0 Then V = V + 1
                    If .FpsCode > 0 Then V = V + 1
                    ' V counts the scores above zero, and exactly one is allowed. For example, VAS
                    ' 3, NRS 0 and FPS 0 gives V = 1 and passes, while VAS 3 with NRS 4 gives V =
                    ' 2 and is rejected.
                    If V > 1 Then _mainForm.ErrCheck("통증 강도는 셋중 하나만 입력해야합니다.!!", txtG2b_1, 3) : Return False
                    .PainTreatmentCode = If(optG2c1_1.Checked = True, 1, 0)
                    .CancerPainTreatmentCode = If(optG2c2_1.Checked = True, 1, 0)

            End Select

            .FallPast30DaysCode = RValue(optG3a)
            .Fall31To180DaysCode = RValue(optG3b)
            .TerminalIllnessCode = IIf(optG4_1.Checked = True, 1, 0)

            .SwallowingDifficultyCode = IIf(optH1_1.Checked = True, 1, 0)

            .WeightMeasuredCode = IIf(optH21a_1.Checked = True, 1, 0)
            If .WeightMeasuredCode = 1 Then
                If Not IsNumeric(txtH21b_1.Text) Then _mainForm.ErrCheck("체중 입력이 잘 못되었습니다.!!", txtH21b_1, 4) : Return False
                .BodyWeight = txtH21b_1.Text
                ' The weight must be above 0 and at most 999.8.
                If Not (.BodyWeight > 0 And .BodyWeight <= 999.8) Then _mainForm.ErrCheck("체중이 유효값(0.1~999.8)을 벗어났습니다.!!", txtH21b_1, 4) : Return False
                .WeightMeasureDate = Replace(H21bDateTimeInput.Text, "-", "")
                If Not IsDate(Format(Val(.WeightMeasureDate), "0000-00-00")) Then _mainForm.ErrCheck("체중측정일자가 잘 못 입력되었습니다.!!", H21bDateTimeInput, 4) : Return False
                ' A weight date before Startymd or after Ymd only warns.
                If .WeightMeasureDate < .Startymd Then
                    If Msg("체중측정일자가 시작일자 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf & "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then _mainForm.ErrCheck("", H21bDateTimeInput, 4) : Return False
                End If
                If .WeightMeasureDate > .Ymd Then
                    If Msg("체중측정일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then _mainForm.ErrCheck("", H21bDateTimeInput, 4) : Return False
                End If
            End If

            .WeightLossCode = RValue(optH22)

            .HeightMeasuredCode = IIf(optH23a_1.Checked = True, 1, 0)
            If .HeightMeasuredCode = 1 Then

                If Not IsNumeric(txtH23b_1.Text) Then _mainForm.ErrCheck("키 입력이 잘 못되었습니다.!!", txtH23b_1, 4) : Return False
                .BodyHeight = txtH23b_1.Text
                ' The height must lie between 20 and 250 inclusive.
                If .BodyHeight < 20 Or .BodyHeight > 250 Then _mainForm.ErrCheck("키 유효값(20~250)을 벗어났습니다.!!", txtH23b_1, 4) : Return False
                .HeightMeasureDate = Replace(H23bDateTimeInput.Text, "-", "")
                If Not IsDate(Format(Val(.HeightMeasureDate), "0000-00-00")) Then _mainForm.ErrCheck("키 측정일자가 잘 못 입력되었습니다.!!", H23bDateTimeInput, 4) : Return False
                ' The height date is checked against Fibymd rather than Startymd. Both sides are
                ' trimmed before the string comparison.
                If Trim(.HeightMeasureDate) < Trim(.Fibymd) Then
                    If Msg("키 측정일자가 최초입원일자 이전으로 입력되었습니다.!!" & vbCrLf & "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then _mainForm.ErrCheck("", H23bDateTimeInput, 4) : Return False
                End If
                If Trim(.HeightMeasureDate) > Trim(.Ymd) Then
                    If Msg("키 측정일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then _mainForm.ErrCheck("", H23bDateTimeInput, 4) : Return False
                End If
            End If

            .ParenteralNutritionCode = IIf(optH3a_1.Checked = True, 1, 0)
            .TubeFeedingDoneCode = If(optH3b1_1.Checked = True, 1, 0)
            If .TubeFeedingDoneCode = 1 Then
                .TubeFeedingDays = H3bInput.Value
                If .TubeFeedingDays <= 0 Then _mainForm.ErrCheck("경관영양 실시일수를 입력하세요.!!", H3bInput, 4) : Return False
            End If
            ' The calorie and fluid intake codes are taken only when either feeding route is set.
            ' Otherwise they keep their init values.
            If .ParenteralNutritionCode = 1 Or .TubeFeedingDoneCode = 1 Then
                .CalorieIntakeCode = RValue(optH4a)
                .FluidIntakeCode = RValue(optH4b)
            End If

            ' Row 0 gives the pressure ulcer counts and row 1 the vascular ulcer counts. Each
            ' reads columns 1 to 4 into indexes 1 to 4 of a five-slot array.
            .PressureUlcerCounts = sheetRowValues(SpreadI1.Sheets(0), 0, 1, 4, 4)
            .VascularUlcerCounts = sheetRowValues(SpreadI1.Sheets(0), 1, 1, 4, 4)

            .NewPressureUlcerCode = IIf(optI2a_1.Checked = True, 1, 0)
            If .NewPressureUlcerCode = 1 Then
                .NewPressureUlcerDate = Replace(dtiI2b.Text, "-", "")
                If Not IsDate(Format(Val(.NewPressureUlcerDate), "0000-00-00")) Then _mainForm.ErrCheck("욕창 발생일자가 잘 못 입력되었습니다.!!", dtiI2b, 4) : Return False
                ' Only a date later than Ymd prompts. There is no lower bound for this date.
                If Trim(.NewPressureUlcerDate) > Trim(.Ymd) Then
                    If Msg("욕창 발생일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then _mainForm.ErrCheck("", dtiI2b, 4) : Return False
                End If
            End If

            .PressureUlcerHistoryCode = RValue(optI3)

            anyChecked = False
            For I = 1 To 4
                .OtherSkinProblemFlags(I) = IIf(chkI4(I).Checked = True, 1, 0)
                If .OtherSkinProblemFlags(I) = 1 Then anyChecked = True
            Next
            ' Slot 5 marks that no other skin problem is checked.
            .OtherSkinProblemFlags(5) = IIf(anyChecked = True, 0, 1)

            anyChecked = False
            For I = 1 To 7
                .SkinTreatmentFlags(I) = IIf(chkI5(I).Checked = True, 1, 0)
                If .SkinTreatmentFlags(I) = 1 Then anyChecked = True
            Next
            ' Slot 8 marks that no skin treatment is checked.
            .SkinTreatmentFlags(8) = IIf(anyChecked = True, 0, 1)

            ' Treatments 4 and 5 each require at least one dressing site, foot or non-foot.
            If .SkinTreatmentFlags(4) = 1 Then
                .UlcerDressingFootCode = IIf(chkI5d_1.Checked = True, 1, 0)
                .UlcerDressingNonFootCode = IIf(chkI5d_2.Checked = True, 1, 0)
                If .UlcerDressingFootCode = 0 And .UlcerDressingNonFootCode = 0 Then _mainForm.ErrCheck("피부궤양(욕창및울혈성궤양)이 체크되었을때는 드레싱부위 1.발 2.발이외중 하나는 선택하여야 합니다.!!", chkI5d_1, 4) : Return False
            End If
            If .SkinTreatmentFlags(5) = 1 Then
                .OtherDressingFootCode = IIf(chkI5e_1.Checked = True, 1, 0)
                .OtherDressingNonFootCode = IIf(chkI5e_2.Checked = True, 1, 0)
                If .OtherDressingFootCode = 0 And .OtherDressingNonFootCode = 0 Then _mainForm.ErrCheck("피부궤양(욕창및울혈성궤양)이외가 체크되었을때는 드레싱부위 1.발 2.발이외중 하나는 선택하여야 합니다.!!", chkI5e_1, 4) : Return False
            End If

            .InjectionFrequencyCode = RValue(optJ1)
            .BpsdMedicationCode = IIf(optJ2_1.Checked = True, 1, 0)
            .DementiaMedicationCode = IIf(optJ3_1.Checked = True, 1, 0)
            .MedicationCountCode = RValue(optJ4)

            anyChecked = False
            For I = 1 To 10
                .SpecialTreatmentFlags(I) = IIf(chkK1(I).Checked = True, 1, 0)
                If .SpecialTreatmentFlags(I) = 1 Then anyChecked = True
            Next
            ' Slot 11 marks that no special treatment is checked.
            .SpecialTreatmentFlags(11) = IIf(anyChecked = True, 0, 1)
            If .SpecialTreatmentFlags(1) = 1 Then
                .IvMedicationDays = K1aIntegerInput.Value
                If .IvMedicationDays <= 0 Then _mainForm.ErrCheck("정맥주사 투여일수를 입력하세요.!!", K1aIntegerInput, 5) : Return False
            End If
            ' When treatment 5 is set, the oxygen saturation must lie between 0 and 999.9 and the
            ' oxygen days between 0 and 99, each checked for being numeric first.
            If .SpecialTreatmentFlags(5) = 1 Then
                If Not IsNumeric(txtK1e_1.Text) Then _mainForm.ErrCheck("산소포화도 입력이 잘 못되었습니다.!!", txtK1e_1, 5) : Return False
                .OxygenSaturation = txtK1e_1.Text
                If .OxygenSaturation < 0 Or .OxygenSaturation > 999.9 Then _mainForm.ErrCheck("산소포화도 유효값을 벗어났습니다.!!", txtK1e_1, 5) : Return False
                If Not IsNumeric(txtK1e_2.Text) Then _mainForm.ErrCheck("산소투여일수 입력이 잘 못되었습니다.!!", txtK1e_2, 5) : Return False
                .OxygenDays = CSng(txtK1e_2.Text)
                If .OxygenDays < 0 Or .OxygenDays > 99 Then _mainForm.ErrCheck("산소투여일수 유효값을 벗어났습니다.!!", txtK1e_2, 5) : Return False
            End If
            If .SpecialTreatmentFlags(9) = 1 Then
                .VentilatorPersonalCode = IIf(optK1i1_1.Checked = True, 1, 0)
                .VentilatorHospitalCode = IIf(optK1i2_1.Checked = True, 1, 0)
                ' When treatment 9 is set, at least one of the two ventilator options must be
                ' checked. The error is pointed at the containing panel rather than at either
                ' option.
                If .VentilatorPersonalCode = 0 And .VentilatorHospitalCode = 0 Then _mainForm.ErrCheck("인공호흡기를 사용시 적어도 1개이상 부위값에 체크해야합니다.!!", K1iSub1Panel, 5) : Return False
            End If
            ' Val turns blank or non-numeric text into 0, which passes the 0 to 7 range.
            .RehabTherapyDays = Val(txtK2.Text)
            If .RehabTherapyDays < 0 Or .RehabTherapyDays > 7 Then _mainForm.ErrCheck("전문재활치료를 실시일수가 유효값(0~7)을 벗어났습니다.!!", txtK2, 5) : Return False

            .Etc8 = GetStr(Trim(txtChamgo.Text), 0)
            ' The signature values come from the Tag properties of the controls, not from their
            ' text.
            .inSign = Trim(picNurseSign.Tag)
            .nurSign = Trim(txtNurse.Tag)
            .docSign = Trim(picDoctorSign.Tag)

            ' Reached only after every section has passed or been confirmed, so this is the only
            ' path that reports a complete record.
            Return True
        End With
    End Function

End Class


End Namespace
