' Fills one patient assessment record from this form. patRecordSetting clears the caller's record,
' copies patient and site keys from ADKey and WKSREC, then reads each section of the form in
' order, from option groups, check groups, text boxes and spread cells. A hard rule that fails
' calls frmLtcDRG.ErrCheck or Msg and returns False at once. A soft rule about dates or
' temperature asks a Yes/No question and stops only on No. Earlier answers such as Gubun, ComaCode
' and single flag slots decide which later items are read, and the date limits Pymd3, Pymd6 and
' Ymd are set before any check that compares against them.
Imports cspModCommon.modCommon

Imports dalnoRen
Imports cspModCommon

Namespace dalnoRen
Partial Public Class 환자평가표090
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls, ILtcDrgFuns

    ''' <summary>
    ''' Returns True only when every check passes or the user confirms each warning. On False, ldlR
    ''' holds whatever was filled before the failing check, so callers should act on the Boolean and
    ''' not on the record's contents.
    ''' </summary>
    Public Function patRecordSetting(ByRef ldlR As Structures.emrLtcDrgListRecord) As Boolean Implements ILtcDrgFuns.patRecordSetting
        ' Reads one spread row from column sCol to eCol into an Integer array and returns it. Each
        ' cell value goes through Val, and results are stored from index 1 upward.
        Dim SpreadValue = Function(Sv As FarPoint.Win.Spread.SheetView,
                                Row As Integer, sCol As Integer, eCol As Integer, arrLength As Integer) As Integer()

                              ' Starts at 0 and is incremented before each write, so the first
                              ' column lands in slot 1 and slot 0 is never written.
                              Dim sIdx As Integer = Nothing
                              ' Declares upper bound arrLength, so the array has arrLength + 1
                              ' slots. The column span eCol - sCol + 1 must not exceed arrLength,
                              ' or the write goes out of range.
                              Dim Rtn(arrLength) As Integer
                              With Sv
                                  For ix As Integer = sCol To eCol
                                      sIdx = sIdx + 1
                                      Rtn(sIdx) = Val(.Cells(Row, ix).Value)
                                  Next
                              End With
                              Return Rtn
                          End Function

        ' Clears the caller's record before filling it. Items in sections skipped by the gates
        ' below therefore keep their reset values instead of values left over in the caller's
        ' variable.
        ldlR = Nothing
        With ldlR
            .init()

            .Saup = ADKey.Saup
            ' The site code comes from WKSREC, indexed by the numeric site key. Type "08" replaces
            ' it below, and the result is validated further down.
            .YoyangKiho = WKSREC(Val(ADKey.Saup)).Yoyangno

            '정신요양시설인지 확인
            If Trim(ADKey.Yuhyung) = "08" Then
                ' For type "08" the code is SYoyangNo with "0" appended. For example, a 7-digit
                ' SYoyangNo becomes 8 characters, which still passes the 7-to-8 length check
                ' below.
                .YoyangKiho = WKSREC(ADKey.Saup).SYoyangNo & "0"
            End If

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

            ' Both names are trimmed here, so the empty checks that follow also reject input made
            ' only of spaces.
            .doctorName = Trim(txtDoctor.Text)
            .Tester = Trim(txtNurse.Text)

            ' The doctor and evaluator names are checked before the site code and resident number,
            ' so a missing name is reported first.
            If Trim(.doctorName) = "" Then
                frmLtcDRG.ErrCheck("환자평가표의 의사명을 입력하세요.!!", txtDoctor, 0)
                Return False
            End If

            If Trim(.Tester) = "" Then
                frmLtcDRG.ErrCheck("환자평가표의 평가자를 입력하세요.!!", txtNurse, 0)
                Return False
            End If

            ' The logged-in user's ID goes to docUser when Bu is "06" and to nurUser otherwise.
            ' Only one of the two is ever set.
            If LusrR.Bu = "06" Then
                .docUser = LusrR.ID
            Else
                .nurUser = LusrR.ID
            End If

            ' The site code must be numeric and 7 or 8 characters long. Failing it stops the whole
            ' save, because it comes from settings and not from this form.
            If Not IsNumeric(.YoyangKiho) Or Len(.YoyangKiho) < 7 Or Len(.YoyangKiho) > 8 Then
                Msg("요양기호 입력이 잘 못 되었습니다.!!" & vbCrLf &
                    "환경설정(사업자)를 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If

            ' The resident number must be all numeric and exactly 13 characters long.
            If Not IsNumeric(.Jumin) Or Len(.Jumin) <> 13 Then
                MsgBox("주민번호 입력이 잘 못 되었습니다.!!" & vbCrLf &
                    "인적사항을 확인하세요.!!", MsgBoxStyle.Information, "샘 플 회 사 (주)")
                Return False
            End If

            ' Startymd is an 8-digit yyyyMMdd value. Formatting its number with "0000-00-00"
            ' inserts the dashes, and the text then converts to a Date.
            Dim gdat As Date = Format(Val(.Startymd), "0000-00-00")
            ' These look-back limits are yyyyMMdd strings. AddMonths clamps the day to the target
            ' month's last day, so a start on the 31st can land on the 30th or on a shorter
            ' month's end.
            .Pymd12 = Format(gdat.AddMonths(-12), "yyyyMMdd")
            .Pymd6 = Format(gdat.AddMonths(-6), "yyyyMMdd")
            .Pymd3 = Format(gdat.AddMonths(-3), "yyyyMMdd")
            ' Ymd is the writing date taken from the parent form. Every "after the writing date"
            ' warning below compares against it.
            .Ymd = Format(frmLtcDRG.dtpYmd.Value, "yyyyMMdd")

            '경과평가
            .Gubun = RValue(optA5)
            ' Stay and EducationLevelCode are read only for Gubun "1", and the same holds for the
            ' A10-to-A14 block below.
            If Trim(.Gubun) = "1" Then
                .Stay = RValue(optA7)
                .EducationLevelCode = RValue(optA8)
            End If

            ' Both pressure fields must be numeric before Val runs, so a blank or non-numeric
            ' entry is rejected here and not silently read as 0.
            If Not IsNumeric(txtA9H.Text) Then
                frmLtcDRG.ErrCheck("혈압(수축기)이 입력되지 않았습니다.!!", txtA9H, 0)
                Return False
            End If

            If Not IsNumeric(txtA9L.Text) Then
                frmLtcDRG.ErrCheck("혈압(이완기)이 입력되지 않았습니다.!!", txtA9L, 0)
                Return False
            End If

            .BPHigh = Val(txtA9H.Text)
            .BPLow = Val(txtA9L.Text)
            ' After conversion, each pressure must be in 1..999. For example, 120/80 passes, and 0
            ' or 1000 in either field stops the save.
            If .BPHigh < 1 Or .BPHigh > 999 Then
                frmLtcDRG.ErrCheck("혈압(수축기)이 유효값(1~999)을 벗어났습니다.!!", txtA9H, 0)
                Return False
            End If
            If .BPLow < 1 Or .BPLow > 999 Then
                frmLtcDRG.ErrCheck("혈압(이완기)이 유효값(1~999)을 벗어났습니다.!!", txtA9L, 0)
                Return False
            End If

            If Trim(.Gubun) = "1" Then
                ' Each habit slot is 1 only when its first option is checked. Any other state,
                ' including nothing chosen, stores 0.
                .HealthHabitFlags(1) = IIf(optA10a_1.Checked = True, 1, 0)
                .HealthHabitFlags(2) = IIf(optA10b_1.Checked = True, 1, 0)
                .HealthHabitFlags(3) = IIf(optA10c_1.Checked = True, 1, 0)
                .HealthHabitFlags(4) = IIf(optA10d_1.Checked = True, 1, 0)

                .LtcGradeApplicationCode = RValue(optA11)
                ' The A12 grade and services are read only for LtcGradeApplicationCode "5", and the A13
                ' service intent only for "2" or "4". LtcServiceIntentCode is only ever set to 1 here;
                ' otherwise it keeps its reset value.
                If Trim(.LtcGradeApplicationCode) = "5" Then
                    .LtcGradeCode = RValue(optA12a)
                    For ix As Integer = 1 To 8
                        ' The eight service slots map one-to-one onto A12bCheckGroup items 1 to 8.
                        .LtcServiceFlags(ix) = IIf(A12bCheckGroup(ix).Checked = True, 1, 0)
                    Next
                End If

                Select Case Trim(.LtcGradeApplicationCode)
                    Case "2", "4"
                        If optA13_1.Checked = True Then .LtcServiceIntentCode = 1
                End Select

                ' Slot 1 comes from a checkbox, while slots 2 to 7 come from the first option of
                ' each pair.
                .SocialScreeningFlags(1) = IIf(chkA14_a.Checked = True, 1, 0)
                .SocialScreeningFlags(2) = IIf(optA14b_1.Checked = True, 1, 0)
                .SocialScreeningFlags(3) = IIf(optA14c_1.Checked = True, 1, 0)
                .SocialScreeningFlags(4) = IIf(optA14d_1.Checked = True, 1, 0)
                .SocialScreeningFlags(5) = IIf(optA14e_1.Checked = True, 1, 0)
                .SocialScreeningFlags(6) = IIf(optA14f_1.Checked = True, 1, 0)
                .SocialScreeningFlags(7) = IIf(optA14g_1.Checked = True, 1, 0)
            End If

            ' ComaCode is only ever set to 1 here. While it is not 1, the B2-to-C7 block below is
            ' read; when B1 is checked, all of those items are skipped and keep their reset
            ' values.
            If optB1_1.Checked Then .ComaCode = 1

            If .ComaCode = 0 Then
                .DeliriumCode = RValue(optB2)

                .ShortTermMemoryCode = RValue(optC1)
                .DecisionMakingCode = RValue(optC2)
                .MakeUnderstoodCode = RValue(optC3)
                ' This code is stored as the string "1" or "0", while several codes below store
                ' the numbers 1 or 0 from the same IIf pattern.
                .VerbalExpressionCode = IIf(optC4_1.Checked = True, "1", "0")
                For ix As Integer = 1 To 14
                    ' Slot ix takes spread row ix - 1, so rows 0 to 13 fill slots 1 to 14. This
                    ' call goes to Func.SpreadValue, not to the local lambda above.
                    .BehaviorSymptomFrequencies(ix) = Func.SpreadValue(sprC5, ix - 1, 1, 4)
                Next
                ' The score and date are read and checked only when the K-MMSE "tested" option is
                ' chosen.
                .KmmseTestedCode = IIf(optC6a_1.Checked = True, "1", "0")
                If Trim(.KmmseTestedCode) = "1" Then
                    If Not IsNumeric(txtC6b_1.Text) Then
                        frmLtcDRG.ErrCheck("K-MMSE점수가 입력되지 않았습니다.!!", txtC6b_1, 1)
                        Return False
                    Else
                        ' IsNumeric accepts decimals, and CInt rounds half to even, so "12.5" is
                        ' stored as 12 and "13.5" as 14.
                        .KmmseScore = CInt(txtC6b_1.Text)
                    End If

                    If .KmmseScore < 0 Or .KmmseScore > 99 Then
                        frmLtcDRG.ErrCheck("K-MMSE점수가 유효값(0~99)을 벗어났습니다.!!", txtC6b_1, 1)
                        Return False
                    End If

                    If Not IsDate(dtiC6b_2.Text) Then
                        frmLtcDRG.ErrCheck("K-MMSE검사일자가 잘 못 입력되었습니다.!!", dtiC6b_2, 1)
                        Return False
                    Else
                        ' Removing the dashes turns yyyy-MM-dd text into yyyyMMdd, which is the
                        ' form needed for the string comparisons that follow.
                        .KmmseTestDate = Replace(dtiC6b_2.Text, "-", "")
                    End If

                    ' Both sides are 8-digit yyyyMMdd strings, so an ordinal string comparison
                    ' orders them by date. A test older than six months before the start date
                    ' needs a Yes to continue.
                    If .KmmseTestDate < .Pymd6 Then
                        If Msg("K-MMSE검사일자가 6개월 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf &
                               "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                            frmLtcDRG.ErrCheck("", dtiC6b_2, 1)
                            Return False
                        End If
                    End If


                    ' A test dated after the writing date also needs a Yes. On No, ErrCheck is
                    ' called with an empty message to return focus to the date field.
                    If .KmmseTestDate > .Ymd Then
                        If Msg("K-MMSE검사일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf &
                        "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then
                            frmLtcDRG.ErrCheck("", dtiC6b_2, 1)
                            Return False
                        End If

                    End If

                End If

                ' CdrTestedCode is assigned the number 1 or 0 and then compared through Trim as
                ' the text "1".
                .CdrTestedCode = IIf(optC7a_1.Checked = True, 1, 0)
                If Trim(.CdrTestedCode) = "1" Then
                    If Not IsNumeric(txtC7b_1.Text) Then
                        frmLtcDRG.ErrCheck("CDR점수가 입력되지 않았습니다.!!", txtC7b_1, 1)
                        Return False
                    Else
                        .CdrScore = CSng(txtC7b_1.Text)
                    End If

                    ' The CDR score is a Single in 0..9.9. For example, "0.5" passes and "10" is
                    ' rejected.
                    If .CdrScore < 0 Or .CdrScore > 9.9 Then
                        frmLtcDRG.ErrCheck("CDR점수가 유효값(0~9.9)을 벗어났습니다.!!", txtC7b_1, 1)
                        Return False
                    End If
                    If Not IsDate(dtiC7b_2.Text) Then
                        frmLtcDRG.ErrCheck("CDR검사일자가 잘 못 입력되었습니다.!!", dtiC7b_2, 1)
                        Return False
                    Else
                        .CdrTestDate = Replace(dtiC7b_2.Text, "-", "")
                    End If

                    If .CdrTestDate < .Pymd6 Then
                        If Msg("CDR검사일자가 6개월 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf &
                           "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                            frmLtcDRG.ErrCheck("", dtiC7b_2, 1)
                            Return False
                        End If
                    End If


                    If .CdrTestDate > .Ymd Then
                        If Msg("CDR검사일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf &
                               "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then
                            frmLtcDRG.ErrCheck("", dtiC7b_2, 1)
                            Return False
                        End If

                    End If

                End If

                .GdsTestedCode = IIf(optC7c_1.Checked = True, 1, 0)
                If Trim(.GdsTestedCode) = "1" Then
                    If Not IsNumeric(txtC7d_1.Text) Then
                        frmLtcDRG.ErrCheck("GDS점수가 입력되지 않았습니다.!!", txtC7d_1, 1)
                        Return False
                    Else
                        ' The text is converted to Single first, and CInt then rounds half to
                        ' even. "4.5" becomes 4 and "5.5" becomes 6, and the 0..9 range check runs
                        ' on the rounded value.
                        .GdsScore = CInt(CSng(txtC7d_1.Text))
                    End If

                    If .GdsScore < 0 Or .GdsScore > 9 Then
                        frmLtcDRG.ErrCheck("GDS점수가 유효값(0~9)을 벗어났습니다.!!", txtC7d_1, 1)
                        Return False
                    End If
                    If Not IsDate(dtiC7d_2.Text) Then
                        frmLtcDRG.ErrCheck("GDS검사일자가 잘 못 입력되었습니다.!!", dtiC7d_2, 1)
                        Return False
                    Else
                        .GdsTestDate = Replace(dtiC7d_2.Text, "-", "")
                    End If

                    ' The GDS date uses the same six-month and writing-date confirmations as
                    ' K-MMSE and CDR.
                    If .GdsTestDate < .Pymd6 Then
                        If Msg("GDS검사일자가 6개월 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf &
                               "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                            frmLtcDRG.ErrCheck("", dtiC7d_2, 1)
                            Return False
                        End If
                    End If


                    If .GdsTestDate > .Ymd Then
                        If Msg("GDS검사일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf &
                               "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then
                            frmLtcDRG.ErrCheck("", dtiC7d_2, 1)
                            Return False
                        End If

                    End If

                End If

            End If


            For ix As Integer = 1 To 10
                ' Ten activity rows are read through Func.SpreadValue. Row ix - 1 fills slot ix,
                ' so the rows map to slots the same way as the C5 behaviour rows.
                .ActivityScores(ix) = Func.SpreadValue(AssessmentSpread, ix - 1, 1, 6)
            Next
            .ActivityCode = IIf(optD11_1.Checked = True, 1, 0)
            ' The ADL total is taken only when the text is numeric. It is also copied into Etc11;
            ' otherwise both keep their reset values, and no error is raised.
            If IsNumeric(txtADL.Text) Then
                .ADL = CInt(txtADL.Text)
                .Etc11 = .ADL
            End If

            .BowelContinenceCode = RValue(optE1)
            .BladderContinenceCode = RValue(optE2)

            ' This pattern is used for every check group below. The slot after the last box is a
            ' "none" flag, set to 1 only when no box in the group is checked. Example: boxes 2 and
            ' 7 checked gives ContinenceAidFlags(8) = 0. bchk must be reset before each group.
            Dim bchk As Boolean = False
            For ix As Integer = 1 To 7
                .ContinenceAidFlags(ix) = IIf(E3CheckGroup(ix).Checked = True, 1, 0)
                If .ContinenceAidFlags(ix) = 1 Then bchk = True
            Next

            If bchk = True Then
                .ContinenceAidFlags(8) = 0
                ' Aid 7 is the only item here that needs a date. Its date is checked only for
                ' being after the writing date, with no look-back limit.
                If .ContinenceAidFlags(7) = 1 Then
                    If Not IsDate(SectionE3DateInput1.Text) Then
                        frmLtcDRG.ErrCheck("유치도뇨관 삽입/교체일자가 잘 못 입력되었습니다.!!", SectionE3DateInput1, 2)
                        Return False
                    Else
                        .CatheterInsertDate = Replace(SectionE3DateInput1.Text, "-", "")
                    End If

                    If .CatheterInsertDate > .Ymd Then
                        If Msg("유치도뇨관 삽입/교체일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf &
               "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then
                            frmLtcDRG.ErrCheck("", SectionE3DateInput1, 2)
                            Return False
                        End If
                    End If
                End If
            Else
                .ContinenceAidFlags(8) = 1
            End If

            .VoidingDiaryCode090 = IIf(optE4_1.Checked = True, 1, 0)

            bchk = False
            For ix As Integer = 1 To 27
                .DiseaseFlags(ix) = IIf(F1CheckGroup(ix).Checked = True, 1, 0)
                If .DiseaseFlags(ix) = 1 Then bchk = True
            Next
            ' Slot 28 is the "none" flag. For example, if no disease box is checked, slots 1 to 27
            ' are 0 and slot 28 is 1.
            .DiseaseFlags(28) = IIf(bchk = True, 0, 1)
            ' The glucose and HbA1c items are read only when disease slot 1 is checked.
            If .DiseaseFlags(1) = 1 Then
                .GlucoseTestCode = IIf(optF1a1a_1.Checked = True, "1", "0")
                If .GlucoseTestCode = 1 Then
                    ' Each glucose value is taken only when its text is numeric. A non-numeric
                    ' entry leaves the reset value in place instead of raising an error, and the
                    ' range check then runs on whatever value the field holds.
                    If IsNumeric(txtF1a1b_1.Text) Then
                        .FastingGlucose = CInt(txtF1a1b_1.Text)
                    End If
                    If .FastingGlucose < 0 Or .FastingGlucose > 999 Then
                        frmLtcDRG.ErrCheck("당뇨(공복시혈당)검사 결과값이 유효값(0~999)을 벗어났습니다.!!", txtF1a1b_1, 3)
                        Return False
                    End If
                    If IsNumeric(txtF1a1b_2.Text) Then
                        .PostprandialGlucose = CInt(txtF1a1b_2.Text)
                    End If
                    If .PostprandialGlucose < 0 Or .PostprandialGlucose > 999 Then
                        frmLtcDRG.ErrCheck("당뇨(식후2시간혈당)검사 결과값이 유효값(0~999)을 벗어났습니다.!!", txtF1a1b_2, 3)
                        Return False
                    End If
                    ' At least one of the two glucose readings must be non-zero. Fasting 0 with
                    ' post-meal 140 passes, but 0 and 0 is rejected.
                    If .FastingGlucose = 0 And .PostprandialGlucose = 0 Then
                        frmLtcDRG.ErrCheck("당뇨 `공복시혈당`이나 `식후2시간혈당`중 하나는 입력해야 합니다.!!", txtF1a1b_1, 3)
                        Return False
                    End If
                End If

                .HbA1cTestCode = IIf(optF1a2a_1.Checked = True, "1", "0")
                If .HbA1cTestCode = 1 Then
                    If Not IsNumeric(txtF1a2b_1.Text) Then
                        frmLtcDRG.ErrCheck("당뇨(당화혈색소)검사 결과값이 잘못 되었습니다.!!", txtF1a2b_1, 3)
                        Return False
                    Else
                        .HbA1cValue = CSng(txtF1a2b_1.Text)
                    End If

                    ' The bounds are strict, so 0 and 99.9 both fail. For example, 7.2 passes.
                    If Not (.HbA1cValue > 0 And .HbA1cValue < 99.9) Then
                        frmLtcDRG.ErrCheck("당뇨(당화혈색소)검사 결과값이 유효값(0.1~99.8)을 벗어났습니다.!!", txtF1a2b_1, 3)
                        Return False
                    End If
                    .HbA1cTestDate = Replace(SectionF1DateInput2.Text, "-", "")
                    ' The digits are turned back into yyyy-MM-dd text so IsDate can check them. An
                    ' 8-digit value whose month is 13 fails here.
                    If Not IsDate(Format(Val(.HbA1cTestDate), "0000-00-00")) Then
                        frmLtcDRG.ErrCheck("당뇨(당화혈색소)검사 검사일자가 잘못 입력되었습니다.!!", SectionF1DateInput2, 3)
                        Return False
                    End If
                    ' HbA1c uses a three-month look-back (Pymd3), unlike the six-month window used
                    ' for the cognitive tests.
                    If .HbA1cTestDate < .Pymd3 Then
                        If Msg("당뇨(당화혈색소)검사 검사일자가 3개월 이전으로 입력되었습니다.!!" & vbCrLf &
                           "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then
                            frmLtcDRG.ErrCheck("", SectionF1DateInput2, 3)
                            Return False
                        End If
                    End If
                    If .HbA1cTestDate > .Ymd Then
                        If Msg("당뇨(당화혈색소)검사 검사일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf &
                           "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then
                            frmLtcDRG.ErrCheck("", SectionF1DateInput2, 3)
                            Return False
                        End If
                    End If

                End If
            End If

            bchk = False
            For ix As Integer = 1 To 7
                .NutritionDisorderFlags(ix) = IIf(F2CheckGroup(ix).Checked = True, 1, 0)
                If .NutritionDisorderFlags(ix) = 1 Then bchk = True
            Next
            ' The same "none" slot pattern is used here: slot 8 is 1 only when nutrition boxes 1
            ' to 7 are all clear.
            .NutritionDisorderFlags(8) = IIf(bchk = True, 0, 1)

            bchk = False
            For ix As Integer = 1 To 6
                .HealthProblemFlags(ix) = IIf(G1CheckGroup(ix).Checked = True, 1, 0)
                If .HealthProblemFlags(ix) = 1 Then bchk = True
            Next
            .HealthProblemFlags(7) = IIf(bchk = True, 0, 1)
            ' Temperature is required only when health problem slot 1 is checked. Fever workup is
            ' read only in the same case.
            If .HealthProblemFlags(1) = 1 Then
                If Not IsNumeric(txtG1a_1.Text) Then
                    frmLtcDRG.ErrCheck("체온 정보가 입력되지 않았습니다.!!", txtG1a_1, 3)
                    Return False
                Else
                    .BodyTemperature = CSng(txtG1a_1.Text)
                End If
                ' Readings below 30 or at or above 45 are soft warnings. A value that passes them
                ' still meets the hard range check further down.
                If .BodyTemperature < 30 Then
                    If Msg("체온입력값이 30미만으로 입력되었습니다." & vbCrLf & vbCrLf &
                           " 계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                        frmLtcDRG.ErrCheck("", txtG1a_1, 3)
                        Return False
                    End If
                End If

                If .BodyTemperature >= 45 Then
                    If Msg("체온입력값이 45이상으로 입력되었습니다." & vbCrLf & vbCrLf &
                           " 계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                        frmLtcDRG.ErrCheck("", txtG1a_1, 3)
                        Return False
                    End If
                End If
                ' This hard limit runs after the warnings. For example, 28 asks for confirmation
                ' and is then accepted, while -1 asks for confirmation and is then rejected,
                ' because it is below 0.
                If Not (.BodyTemperature >= 0 And .BodyTemperature < 99.9) Then
                    frmLtcDRG.ErrCheck("체온 유효값(0~99.8)이 벗어났습니다.!!", txtG1a_1, 3)
                    Return False
                End If

                .FeverWorkupCode = IIf(optG1a2_1.Checked = True, 1, 0)
            End If


            .PainFrequencyCode = RValue(optG2a)


            ' The pain scales and the relief option are read only for frequency codes "1" and "2".
            ' Any other code skips them.
            Select Case Trim(.PainFrequencyCode)
                Case "1", "2"
                    ' Val reads the leading number and ignores what follows, so "7 points" gives
                    ' 7. Text with no leading digits gives 0.
                    .VasCode = Val(txtG2b_1.Text)
                    If .VasCode < 0 Or .VasCode > 10 Then
                        frmLtcDRG.ErrCheck("시각통증등급(VAS) 점수가 유효값(0~10)을 벗어났습니다.!!", txtG2b_1, 3)
                        Return False
                    End If
                    .NrsCode = Val(txtG2b_2.Text)
                    If .NrsCode < 0 Or .NrsCode > 10 Then
                        frmLtcDRG.ErrCheck("숫자통증등급(NRS) 점수가 유효값(0~10)을 벗어났습니다.!!", txtG2b_2, 3)
                        Return False
                    End If
                    .FpsCode = Val(txtG2b_3.Text)

                    ' FPS allows 0..5, where 0 means not used. The rule below then requires
                    ' exactly one scale to be positive.
                    If .FpsCode < 0 Or .FpsCode > 5 Then
                        frmLtcDRG.ErrCheck("얼굴통증등급(FPS) 점수가 유효값(1, 2, 3, 4, 5)을 벗어났습니다.!!", txtG2b_3, 3)
                        Return False
                    End If

                    ' Every scale 0 or below means no pain grade was given, and the save stops
                    ' with a plain message that focuses no field.
                    If .VasCode <= 0 And .NrsCode <= 0 And .FpsCode <= 0 Then
                        Msg("통증 등급을 입력하셔야 합니다.!!", MessageBoxButtons.OK, 1, "")
                        Return False
                    End If

                    ' iCnt counts the scales above 0. VAS 6 with NRS 0 and FPS 0 gives 1 and
                    ' passes, while VAS 6 with NRS 4 gives 2 and is rejected.
                    Dim iCnt As Integer = 0
                    If .VasCode > 0 Then iCnt = iCnt + 1
                    If .NrsCode > 0 Then iCnt = iCnt + 1
                    If .FpsCode > 0 Then iCnt = iCnt + 1

                    If iCnt > 1 Then
                        frmLtcDRG.ErrCheck("통증 강도는 셋중 하나만 입력해야합니다.!!", txtG2b_1, 3)
                        Return False
                    End If
                    .PainReliefCode = IIf(optG2c_1.Checked = True, 1, 0)
            End Select


            .FallPast30DaysCode = RValue(optG3a)
            .Fall31To180DaysCode = RValue(optG3b)
            .TerminalIllnessCode = IIf(optG4_1.Checked = True, 1, 0)

            .SwallowingDifficultyCode = IIf(optH1_1.Checked = True, 1, 0)

            .WeightMeasuredCode = IIf(optH21a_1.Checked = True, 1, 0)
            ' The weight and its date are read only when "measured" is chosen, and the same holds
            ' for height further down.
            If .WeightMeasuredCode = 1 Then
                If Not IsNumeric(txtH21b_1.Text) Then
                    frmLtcDRG.ErrCheck("체중 입력이 잘 못되었습니다.!!", txtH21b_1, 4)
                    Return False
                Else
                    .BodyWeight = CSng(txtH21b_1.Text)
                End If
                ' The weight must be above 0 and at most 999.8.
                If Not (.BodyWeight > 0 And .BodyWeight <= 999.8) Then
                    frmLtcDRG.ErrCheck("체중이 유효값(0.1~999.8)을 벗어났습니다.!!", txtH21b_1, 4)
                    Return False
                End If

                .WeightMeasureDate = Replace(H21bDateTimeInput.Text, "-", "")
                If Not IsDate(Format(Val(.WeightMeasureDate), "0000-00-00")) Then
                    frmLtcDRG.ErrCheck("체중측정일자가 잘 못 입력되었습니다.!!", H21bDateTimeInput, 4)
                    Return False
                End If
                ' A weight date before the care start date, or after the writing date, asks for
                ' confirmation instead of failing outright.
                If .WeightMeasureDate < .Startymd Then
                    If Msg("체중측정일자가 시작일자 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf &
                           "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                        frmLtcDRG.ErrCheck("", H21bDateTimeInput, 4)
                        Return False
                    End If
                End If
                If .WeightMeasureDate > .Ymd Then
                    If Msg("체중측정일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf &
                           "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then
                        frmLtcDRG.ErrCheck("", H21bDateTimeInput, 4)
                        Return False
                    End If
                End If
            End If

            .WeightLossCode = RValue(optH22)

            .HeightMeasuredCode = IIf(optH23a_1.Checked = True, 1, 0)
            If .HeightMeasuredCode = 1 Then
                If Not IsNumeric(txtH23b_1.Text) Then
                    frmLtcDRG.ErrCheck("키 입력이 잘 못되었습니다.!!", txtH23b_1, 4)
                    Return False
                Else
                    .BodyHeight = CSng(txtH23b_1.Text)
                End If
                ' The height must be in 20..250 inclusive. The height date is compared to the
                ' first admission date (Fibymd), not to the start date used for weight.
                If .BodyHeight < 20 Or .BodyHeight > 250 Then
                    frmLtcDRG.ErrCheck("키 유효값(20~250)을 벗어났습니다.!!", txtH23b_1, 4)
                    Return False
                End If
                .HeightMeasureDate = Replace(H23bDateTimeInput.Text, "-", "")
                If Not IsDate(Format(Val(.HeightMeasureDate), "0000-00-00")) Then
                    frmLtcDRG.ErrCheck("키 측정일자가 잘 못 입력되었습니다.!!", H23bDateTimeInput, 4)
                    Return False
                End If
                ' Both sides are trimmed before the string comparison, so the yyyyMMdd values
                ' compare by date only when both are 8 digits.
                If Trim(.HeightMeasureDate) < Trim(.Fibymd) Then
                    If Msg("키 측정일자가 최초입원일자 이전으로 입력되었습니다.!!" & vbCrLf &
                           "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                        frmLtcDRG.ErrCheck("", H23bDateTimeInput, 4)
                        Return False
                    End If
                End If

                If Trim(.HeightMeasureDate) > Trim(.Ymd) Then
                    If Msg("키 측정일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf &
                           "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                        frmLtcDRG.ErrCheck("", H23bDateTimeInput, 4)
                        Return False
                    End If
                End If
            End If

            .ParenteralNutritionCode = IIf(optH3a_1.Checked = True, 1, 0)
            .TubeFeedingCode = IIf(optH3b_1.Checked = True, 1, 0)

            ' The calorie and fluid intake codes are read when either nutrition option is set.
            If .ParenteralNutritionCode = 1 Or .TubeFeedingCode = 1 Then
                .CalorieIntakeCode = RValue(optH4a)
                .FluidIntakeCode = RValue(optH4b)
            End If

            ' The local lambda reads row 0 for pressure ulcers and row 1 for vascular ulcers,
            ' columns 1 to 4, into slots 1 to 4. Cells 2, 0, 1, 3 give slots 1..4 = 2, 0, 1, 3,
            ' and slot 0 is 0.
            .PressureUlcerCounts = SpreadValue(sprI1.Sheets(0), 0, 1, 4, 4)
            .VascularUlcerCounts = SpreadValue(sprI1.Sheets(0), 1, 1, 4, 4)

            .NewPressureUlcerCode = IIf(optI2a_1.Checked = True, 1, 0)
            ' A new pressure ulcer needs a valid date. It is checked only against the writing
            ' date, with no look-back limit.
            If .NewPressureUlcerCode = 1 Then
                .NewPressureUlcerDate = Replace(dtiI2b.Text, "-", "")
                If Not IsDate(Format(Val(.NewPressureUlcerDate), "0000-00-00")) Then
                    frmLtcDRG.ErrCheck("욕창 발생일자가 잘 못 입력되었습니다.!!", dtiI2b, 4)
                    Return False
                End If
                If Trim(.NewPressureUlcerDate) > Trim(.Ymd) Then
                    If Msg("욕창 발생일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf &
                           "계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then
                        frmLtcDRG.ErrCheck("", dtiI2b, 4)
                        Return False
                    End If
                End If
            End If

            .PressureUlcerHistoryCode = RValue(optI3)

            bchk = False
            For ix As Integer = 1 To 4
                .OtherSkinProblemFlags(ix) = IIf(I4CheckGroup(ix).Checked = True, 1, 0)
                If .OtherSkinProblemFlags(ix) = 1 Then bchk = True
            Next
            ' Slot 5 is set to 1 only when skin problem boxes 1 to 4 are all clear.
            .OtherSkinProblemFlags(5) = IIf(bchk = True, 0, 1)

            bchk = False
            For ix As Integer = 1 To 6
                .SkinTreatmentFlags(ix) = IIf(I5CheckGroup(ix).Checked = True, 1, 0)
                If .SkinTreatmentFlags(ix) = 1 Then bchk = True
            Next
            .SkinTreatmentFlags(7) = IIf(bchk = True, 0, 1)

            ' When SkinTreatmentFlags 4 or 5 is checked, it needs at least one of its own two site
            ' boxes.
            If .SkinTreatmentFlags(4) = 1 Then
                .UlcerDressingFootCode = IIf(chkI5d_1.Checked = True, 1, 0)
                .UlcerDressingNonFootCode = IIf(chkI5d_2.Checked = True, 1, 0)
                If .UlcerDressingFootCode = 0 And .UlcerDressingNonFootCode = 0 Then
                    frmLtcDRG.ErrCheck("피부궤양(욕창및울혈성궤양)이 체크되었을때는 드레싱부위 1.발 2.발이외중 하나는 선택하여야 합니다.!!", chkI5d_1, 4)
                    Return False
                End If
            End If

            If .SkinTreatmentFlags(5) = 1 Then
                .OtherDressingFootCode = IIf(chkI5e_1.Checked = True, 1, 0)
                .OtherDressingNonFootCode = IIf(chkI5e_2.Checked = True, 1, 0)
                If .OtherDressingFootCode = 0 And .OtherDressingNonFootCode = 0 Then
                    frmLtcDRG.ErrCheck("피부궤양(욕창및울혈성궤양)이외가 체크되었을때는 드레싱부위 1.발 2.발이외중 하나는 선택하여야 합니다.!!", chkI5e_1, 4)
                    Return False
                End If
            End If

            .InjectionFrequencyCode = RValue(optJ1)
            .BpsdMedicationCode = IIf(optJ2_1.Checked = True, 1, 0)
            .DementiaMedicationCode = IIf(optJ3_1.Checked = True, 1, 0)
            .MedicationCountCode = RValue(optJ4)

            bchk = False
            For ix As Integer = 1 To 11
                .SpecialTreatmentFlags(ix) = IIf(K1CheckGroup(ix).Checked = True, 1, 0)
                If .SpecialTreatmentFlags(ix) = 1 Then bchk = True
            Next
            .SpecialTreatmentFlags(12) = IIf(bchk = True, 0, 1)

            ' Oxygen saturation and the number of oxygen days are required only when special
            ' treatment slot 5 is checked. Each value must pass IsNumeric before its range check.
            If .SpecialTreatmentFlags(5) = 1 Then
                If Not IsNumeric(txtK1e_1.Text) Then
                    frmLtcDRG.ErrCheck("산소포화도 입력이 잘 못되었습니다.!!", txtK1e_1, 5)
                    Return False
                End If
                .OxygenSaturation = CSng(txtK1e_1.Text)
                ' Saturation is accepted from 0 to 999.9, and oxygen days below from 0 to 99. Both
                ' are converted with CSng, so decimals are kept.
                If .OxygenSaturation < 0 Or .OxygenSaturation > 999.9 Then
                    frmLtcDRG.ErrCheck("산소포화도 유효값을 벗어났습니다.!!", txtK1e_1, 5)
                    Return False
                End If

                If Not IsNumeric(txtK1e_2.Text) Then
                    frmLtcDRG.ErrCheck("산소투여일수 입력이 잘 못되었습니다.!!", txtK1e_2, 5)
                    Return False
                Else
                    .OxygenDays = CSng(txtK1e_2.Text)
                End If
                If .OxygenDays < 0 Or .OxygenDays > 99 Then
                    frmLtcDRG.ErrCheck("산소투여일수 유효값을 벗어났습니다.!!", txtK1e_2, 5)
                    Return False
                End If
            End If

            ' When the ventilator (slot 10) is checked, at least one of its two options must be
            ' chosen. Errors focus the panel that holds them.
            If .SpecialTreatmentFlags(10) = 1 Then
                .VentilatorPersonalCode090 = IIf(optK1j1_1.Checked = True, 1, 0)
                .VentilatorHospitalCode090 = IIf(optK1j2_1.Checked = True, 1, 0)
                If .VentilatorPersonalCode090 = 0 And .VentilatorHospitalCode090 = 0 Then
                    frmLtcDRG.ErrCheck("인공호흡기를 사용시 적어도 1개이상 부위값에 체크해야합니다.!!", pnlK1j_1, 5)
                    Return False
                End If
            End If

            ' The rehab days pass through Val, so non-numeric text becomes 0 and passes. The value
            ' must be in 0..7.
            .RehabTherapyDays = Val(txtK2.Text)
            If .RehabTherapyDays < 0 Or .RehabTherapyDays > 7 Then
                frmLtcDRG.ErrCheck("전문재활치료를 실시일수가 유효값(0~7)을 벗어났습니다.!!", txtK2, 5)
                Return False
            End If

            .Etc8 = GetStr(Trim(txtChamgo.Text), 0)

            ' The three signature values come from the Tag of the sign controls, not from their
            ' visible text. The nurse signature is read from txtNurse.Tag.
            .inSign = Trim(picNurseSign.Tag)
            .nurSign = Trim(txtNurse.Tag)
            .docSign = Trim(picDoctorSign.Tag)


        End With

        ' Reached only after every section has been read and each warning confirmed. The filled
        ' record is handed back through ldlR.
        Return True
    End Function


End Class
End Namespace
