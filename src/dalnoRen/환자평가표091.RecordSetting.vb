' Builds one patient-evaluation record from this control's inputs and from the admission keys in
' ADKey, checking each section in turn before it returns. patRecordSetting replaces the caller's
' record with a fresh initialised one and then fills it in a fixed order: patient identity, the
' doctor and assessor names, the institution code and resident-number checks, the reference dates,
' and then the A to K sections. Each failed check calls frmLtcDRG.ErrCheck or a message box and
' returns False right away, so the caller may be left holding a partly filled record. The
' reference dates Ymd, Pymd6, Pymd3 and inYmd must be set before any section that compares test or
' measurement dates against them. True is returned only when the last rehabilitation-days check
' passes.
Imports ComPublic.Func
Imports FarPoint.Win.Spread
Imports cspModCommon

Namespace dalnoRen
Partial Public Class 환자평가표091
    Inherits UserControl
    Implements ILtcDRGControls, ILtcDrgFuns

    Public Function patRecordSetting(ByRef ldlR As Structures.emrLtcDrgListRecord) As Boolean Implements ILtcDrgFuns.patRecordSetting

        ' Reads one sheet row into an Integer array. The row's cells go into indices 1 onward and
        ' index 0 stays 0, because the array is declared with upper bound arrLength. For example,
        ' sCol 1, eCol 4 and arrLength 4 copy columns 1..4 into values(1)..values(4). Val turns a
        ' blank or non-numeric cell into 0, and CInt rounds fractions. If eCol - sCol + 1 is
        ' greater than arrLength, the index runs past the array and throws.
        Dim sheetRowValues = Function(Sv As SheetView, Row As Integer, sCol As Integer, eCol As Integer, arrLength As Integer) As Integer()
                       Dim cnt As Integer
                       Dim values(arrLength) As Integer
                       With Sv
                           For col As Integer = sCol To eCol
                               cnt = cnt + 1
                               values(cnt) = CInt(Val(.Cells(Row, col).Value))
                           Next
                       End With
                       Return values
                   End Function

        ' Replaces whatever the caller passed in with a new record, and init() supplies the
        ' defaults. Those defaults are what survive in every field that a later branch skips, such
        ' as Stay, the A10–A14 group or the C block.
        ldlR = New Structures.emrLtcDrgListRecord
        ldlR.init()

        ldlR.Saup = ADKey.Saup
        ' The institution code is looked up by the numeric value of the Saup key. Type "08"
        ' overrides it with the secondary code followed by a literal "0". Both results are checked
        ' later for being numeric and 7 to 8 characters long.
        ldlR.YoyangKiho = modCommon.WKSREC(Val(ADKey.Saup)).Yoyangno
        If Trim(ADKey.Yuhyung) = "08" Then ldlR.YoyangKiho = modCommon.WKSREC(ADKey.Saup).SYoyangNo & "0"
        ldlR.Chart = ADKey.Chart : ldlR.Yuhyung = ADKey.Yuhyung
        ldlR.Fibymd = ADKey.Fibymd
        ldlR.Ibymd = ADKey.Ibymd : ldlR.Startymd = ADKey.Startymd
        ldlR.Jinchal = ADKey.Jinchal
        ldlR.Suname = ADKey.Suname
        ldlR.Sex = ADKey.Sex : ldlR.Nai = ADKey.Nai : ldlR.Jumin = ADKey.Jumin
        ldlR.Byungsil = ADKey.Byungsil

        ' The doctor name is checked before the assessor name, so when both are blank only the
        ' doctor prompt appears. Both are trimmed before they are stored.
        ldlR.doctorName = Trim(txtDoctor.Text)
        ldlR.Tester = Trim(txtNurse.Text)
        If Trim(ldlR.doctorName) = "" Then
            frmLtcDRG.ErrCheck("환자평가표의 의사명을 입력하세요.!!", txtDoctor, 0)
            patRecordSetting = False
            Exit Function
        ElseIf Trim(ldlR.Tester) = "" Then
            frmLtcDRG.ErrCheck("환자평가표의 평가자를 입력하세요.!!", txtNurse, 0)
            patRecordSetting = False
            Exit Function
        Else

            ' Only one user field is filled: docUser when the logged-in user's Bu is "06", and
            ' nurUser otherwise. The other field keeps its init() value.
            If LusrR.Bu = "06" Then ldlR.docUser = LusrR.ID Else ldlR.nurUser = LusrR.ID

            ' Or does not short-circuit here, so all three conditions are evaluated. Any
            ' non-numeric code, or a length outside 7–8 characters, stops the save with a message
            ' box instead of ErrCheck, because there is no field on this control to focus.
            If Not IsNumeric(ldlR.YoyangKiho) Or Len(ldlR.YoyangKiho) < 7 Or Len(ldlR.YoyangKiho) > 8 Then
                modCommon.Msg("요양기호 입력이 잘 못 되었습니다.!!" & vbCrLf & "환경설정(사업자)를 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                patRecordSetting = False
                Exit Function
            ElseIf Not IsNumeric(ldlR.Jumin) Or Not Len(ldlR.Jumin) = 13 Then
                MsgBox("주민번호 입력이 잘 못 되었습니다.!!" & vbCrLf & "인적사항을 확인하세요.!!", MsgBoxStyle.Information, "가 나 시 스 템 (주)")
                patRecordSetting = False
                patRecordSetting = False
                Exit Function


                '-----------------------------------
                '[환자평가표 기본 기록 셋팅]
                '-----------------------------------

            Else
                ' Ymd is the write date as a yyyyMMdd string. Every later date check compares
                ' yyyyMMdd strings directly, which orders correctly only because all of them share
                ' that fixed eight-digit width.
                ldlR.Ymd = Format(frmLtcDRG.dtpYmd.Value, "yyyyMMdd")
                ' Val turns the yyyyMMdd string into a number, and the custom format re-inserts
                ' dashes to give "yyyy-MM-dd". That string is converted implicitly to a Date so
                ' DateAdd can work on it.
                Dim sYmd As Date = Format(Val(ldlR.Ymd), "0000-00-00")
                ' These are the look-back limits: inYmd is 12 months back for the CDR and GDS
                ' dates, Pymd6 is 6 months back for K-MMSE, and Pymd3 is 3 months back for HbA1c.
                ' DateAdd by months clamps to the last day of a shorter target month.
                Dim inYmd As String = Format(DateAdd(DateInterval.Month, -12, sYmd), "yyyyMMdd")
                ldlR.Pymd6 = Format(DateAdd(DateInterval.Month, -6, sYmd), "yyyyMMdd")
                ldlR.Pymd3 = Format(DateAdd(DateInterval.Month, -3, sYmd), "yyyyMMdd")
                ldlR.Gubun = RValue(optA5)
                ' Stay and EducationLevelCode are read only when Gubun is "1"; otherwise they keep the values
                ' set by init().
                If Trim(ldlR.Gubun) = "1" Then
                    ldlR.Stay = RValue(optA7)
                    ldlR.EducationLevelCode = RValue(optA8)
                End If
                ' Both blood-pressure boxes are checked with IsNumeric before Val is applied, so
                ' the range test that follows only ever sees parsed numbers. Systolic is checked
                ' first, and each value must fall in 1..999.
                If Not IsNumeric(txtA9H.Text) Then
                    frmLtcDRG.ErrCheck("혈압(수축기)이 입력되지 않았습니다.!!", txtA9H, 0)
                    patRecordSetting = False
                    Exit Function
                ElseIf Not IsNumeric(txtA9L.Text) Then
                    frmLtcDRG.ErrCheck("혈압(이완기)이 입력되지 않았습니다.!!", txtA9L, 0)
                    patRecordSetting = False
                    Exit Function
                End If
                ldlR.BPHigh = Val(txtA9H.Text)
                ldlR.BPLow = Val(txtA9L.Text)
                If ldlR.BPHigh < 1 Or ldlR.BPHigh > 999 Then
                    frmLtcDRG.ErrCheck("혈압(수축기)이 유효값(1~999)을 벗어났습니다.!!", txtA9H, 0)
                    patRecordSetting = False
                    Exit Function
                ElseIf ldlR.BPLow < 1 Or ldlR.BPLow > 999 Then
                    frmLtcDRG.ErrCheck("혈압(이완기)이 유효값(1~999)을 벗어났습니다.!!", txtA9L, 0)
                    patRecordSetting = False
                    Exit Function
                End If

                ' The whole A10-to-A14 group, health habits to social screening, is recorded only
                ' when Gubun is "1".
                If Trim(ldlR.Gubun) = "1" Then
                    ' Each habit flag is 1 only when its "yes" option is checked. Unanswered items
                    ' also give 0, so this cannot tell "no" from "not answered".
                    ldlR.HealthHabitFlags(1) = IIf(optA10a_1.Checked, 1, 0)
                    ldlR.HealthHabitFlags(2) = IIf(optA10b_1.Checked, 1, 0)
                    ldlR.HealthHabitFlags(3) = IIf(optA10c_1.Checked, 1, 0)
                    ldlR.HealthHabitFlags(4) = IIf(optA10d_1.Checked, 1, 0)

                    ldlR.LtcGradeApplicationCode = RValue(optA11)
                    ' The A12 grade and service answers are read only when the A11 answer is "5".
                    If Trim(ldlR.LtcGradeApplicationCode) = "5" Then
                        ldlR.LtcGradeCode = RValue(optA12a)
                        For ix As Integer = 1 To 8
                            ' chkA12b is used as a 1-based indexed group of eight check boxes,
                            ' mapped one to one onto LtcServiceFlags(1..8).
                            ldlR.LtcServiceFlags(ix) = IIf(chkA12b(ix).Checked, 1, 0)
                        Next
                    End If

                    ' LtcServiceIntentCode is only ever set to 1 here, for A11 answer "2" or "4". In
                    ' every other case it keeps its init() value.
                    Select Case Trim(ldlR.LtcGradeApplicationCode)
                        Case "2", "4"
                            If optA13_1.Checked Then ldlR.LtcServiceIntentCode = 1
                    End Select

                    ' The first social-screening item comes from a check box, while items 2 to 7
                    ' come from the "yes" option of each option pair. All seven become 1 or 0.
                    ldlR.SocialScreeningFlags(1) = IIf(chkA14_a.Checked, 1, 0)
                    ldlR.SocialScreeningFlags(2) = IIf(optA14b_1.Checked, 1, 0)
                    ldlR.SocialScreeningFlags(3) = IIf(optA14c_1.Checked, 1, 0)
                    ldlR.SocialScreeningFlags(4) = IIf(optA14d_1.Checked, 1, 0)
                    ldlR.SocialScreeningFlags(5) = IIf(optA14e_1.Checked, 1, 0)
                    ldlR.SocialScreeningFlags(6) = IIf(optA14f_1.Checked, 1, 0)
                    ldlR.SocialScreeningFlags(7) = IIf(optA14g_1.Checked, 1, 0)
                End If


                '-----------------------------------
                '[환자평가표 B영역 기록 셋팅]
                '-----------------------------------
                If optB1_1.Checked Then ldlR.ComaCode = 1
                ' ComaCode is set only when optB1_1 is checked, so the C block below runs only
                ' when it is not checked.
                If ldlR.ComaCode = 0 Then
                    ' RValue is applied to each option group here and throughout. The returned
                    ' code is stored as is, with no range check in this method.
                    ldlR.DeliriumCode = RValue(optB2)

                    ldlR.ShortTermMemoryCode = RValue(optC1)
                    ldlR.DecisionMakingCode = RValue(optC2)
                    ldlR.MakeUnderstoodCode = RValue(optC3)
                    ' VerbalExpressionCode and KmmseTestedCode are set to the strings "1"/"0",
                    ' while the CDR and GDS flags get the integers 1/0. The later tests Trim the
                    ' CDR and GDS values so they can be compared as strings.
                    ldlR.VerbalExpressionCode = IIf(optC4_1.Checked, "1", "0")
                    For ix As Integer = 1 To 14
                        ' Record index ix reads spreadsheet row ix - 1, so items 1..14 come from
                        ' rows 0..13 of sprC5. The extra arguments 1 and 4 are passed to
                        ' SpreadValue unchanged for every row.
                        ldlR.BehaviorSymptomFrequencies(ix) = SpreadValue(sprC5, (ix - 1), 1, 4)
                    Next
                    ldlR.KmmseTestedCode = IIf(optC6a_1.Checked, "1", "0")
                    If Trim(ldlR.KmmseTestedCode) = "1" Then
                        If Not IsNumeric(txtC6b_1.Text) Then
                            frmLtcDRG.ErrCheck("K-MMSE점수가 입력되지 않았습니다.!!", txtC6b_1, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ' The score text is assigned only after IsNumeric passes, and then it must
                        ' fall in 0..99. The test date is checked with IsDate on the raw text and
                        ' stored with its dashes removed.
                        ldlR.KmmseScore = txtC6b_1.Text
                        If ldlR.KmmseScore < 0 Or ldlR.KmmseScore > 99 Then
                            frmLtcDRG.ErrCheck("K-MMSE점수가 유효값(0~99)을 벗어났습니다.!!", txtC6b_1, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        If Not IsDate(dtiC6b_2.Text) Then
                            frmLtcDRG.ErrCheck("K-MMSE검사일자가 잘 못 입력되었습니다.!!", dtiC6b_2, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.KmmseTestDate = Replace(dtiC6b_2.Text, "-", "")
                        ' Date problems here are warnings, not hard errors. A date older than
                        ' Pymd6, or later than the write date, asks the user whether to continue.
                        ' Answering No refocuses the date box through ErrCheck with an empty
                        ' message and aborts, while Yes keeps the date as entered.
                        If ldlR.KmmseTestDate < ldlR.Pymd6 Then
                            If modCommon.Msg("K-MMSE검사일자가 6개월 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", dtiC6b_2, 1)
                                patRecordSetting = False
                                Exit Function
                            End If
                        ElseIf ldlR.KmmseTestDate > ldlR.Ymd Then
                            If modCommon.Msg("K-MMSE검사일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 2, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", dtiC6b_2, 1)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If
                    End If

                    ldlR.CdrTestedCode = IIf(optC7a_1.Checked, 1, 0)
                    If Trim(ldlR.CdrTestedCode) = "1" Then
                        If Not IsNumeric(txtC7b_1.Text) Then
                            frmLtcDRG.ErrCheck("CDR점수가 입력되지 않았습니다.!!", txtC7b_1, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.CdrScore = txtC7b_1.Text
                        ' The CDR score may have a fraction (0 to 9.9), unlike GDS. Its date
                        ' warnings use the 12-month limit inYmd instead of the 6-month limit used
                        ' for K-MMSE.
                        If ldlR.CdrScore < 0 Or ldlR.CdrScore > 9.9 Then
                            frmLtcDRG.ErrCheck("CDR점수가 유효값(0~9.9)을 벗어났습니다.!!", txtC7b_1, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        If Not IsDate(dtiC7b_2.Text) Then
                            frmLtcDRG.ErrCheck("CDR검사일자가 잘 못 입력되었습니다.!!", dtiC7b_2, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.CdrTestDate = Replace(dtiC7b_2.Text, "-", "")
                        If ldlR.CdrTestDate < inYmd Then
                            If modCommon.Msg("CDR검사일자가 12개월 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", dtiC7b_2, 1)
                                patRecordSetting = False
                                Exit Function
                            End If
                        ElseIf ldlR.CdrTestDate > ldlR.Ymd Then
                            If modCommon.Msg("CDR검사일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 2, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", dtiC7b_2, 1)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If
                    End If

                    ldlR.GdsTestedCode = IIf(optC7c_1.Checked, 1, 0)
                    If Trim(ldlR.GdsTestedCode) = "1" Then
                        If Not IsNumeric(txtC7d_1.Text) Then
                            frmLtcDRG.ErrCheck("GDS점수가 입력되지 않았습니다.!!", txtC7d_1, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ' CInt(CSng(...)) accepts decimal text but stores a whole number, rounding
                        ' halves to the nearest even value. So "3.5" becomes 4 and "2.5" becomes
                        ' 2, and the 0..9 range test runs on the rounded value.
                        ldlR.GdsScore = CInt(CSng(txtC7d_1.Text))
                        If ldlR.GdsScore < 0 Or ldlR.GdsScore > 9 Then
                            frmLtcDRG.ErrCheck("GDS점수가 유효값(0~9)을 벗어났습니다.!!", txtC7d_1, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        If Not IsDate(dtiC7d_2.Text) Then
                            frmLtcDRG.ErrCheck("GDS검사일자가 잘 못 입력되었습니다.!!", dtiC7d_2, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.GdsTestDate = Replace(dtiC7d_2.Text, "-", "")
                        If ldlR.GdsTestDate < inYmd Then
                            If modCommon.Msg("GDS검사일자가 12개월 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", dtiC7d_2, 1)
                                patRecordSetting = False
                                Exit Function
                            End If
                        ElseIf ldlR.GdsTestDate > ldlR.Ymd Then
                            If modCommon.Msg("GDS검사일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 2, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", dtiC7d_2, 1)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If
                    End If
                End If

                '-----------------------------------
                '[환자평가표 D영역 기록 셋팅]
                '-----------------------------------
                For ix As Integer = 1 To 10
                    ' Activity items 1..10 map to DetailSpread rows 0..9 in the same way as the
                    ' behaviour-symptom grid, with the fixed arguments 1 and 6.
                    ldlR.ActivityScores(ix) = SpreadValue(DetailSpread, (ix - 1), 1, 6)
                Next
                ldlR.ActivityCode = IIf(optD11_1.Checked, 1, 0)
                ' In a single-line If, both statements after the colon depend on the condition. So
                ' ADL and Etc11 are both set only when the text is numeric, and both otherwise
                ' keep their init() values.
                If IsNumeric(txtADL.Text) Then ldlR.ADL = txtADL.Text : ldlR.Etc11 = ldlR.ADL

                '-----------------------------------
                '[환자평가표 E영역 기록 셋팅]
                '-----------------------------------
                ldlR.BowelContinenceCode = RValue(optE1)
                ldlR.BladderContinenceCode = RValue(optE2)
                Dim passCn As Boolean = False
                ' Items 1..7 are the real continence aids, and index 8 is a derived "none" flag.
                ' It is 1 only when no box in 1..7 is checked, and 0 as soon as any box is. The
                ' other multi-check groups below follow the same pattern, with the "none" slot
                ' placed just after the last item.
                For ix As Integer = 1 To 7
                    ldlR.ContinenceAidFlags(ix) = IIf(chkE3(ix).Checked, 1, 0)
                    If ldlR.ContinenceAidFlags(ix) = 1 Then
                        passCn = True
                    End If
                Next
                If passCn Then
                    ldlR.ContinenceAidFlags(8) = 0
                    ' Only aid 7 needs a date, and it must parse with IsDate. A date after the
                    ' write date is a warning the user may accept. There is no lower bound on this
                    ' date.
                    If ldlR.ContinenceAidFlags(7) = 1 Then
                        If Not IsDate(SectionE3DateInput1.Text) Then
                            frmLtcDRG.ErrCheck("유치도뇨관 삽입/교체일자가 잘 못 입력되었습니다.!!", SectionE3DateInput1, 2)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.CatheterInsertDate = Replace(SectionE3DateInput1.Text, "-", "")
                        If ldlR.CatheterInsertDate > ldlR.Ymd Then
                            If modCommon.Msg("유치도뇨관 삽입/교체일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 2, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", SectionE3DateInput1, 2)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If
                    End If
                Else
                    ldlR.ContinenceAidFlags(8) = 1
                End If
                ldlR.VoidingDiaryCode = IIf(optE4a_1.Checked, 1, 0)
                If ldlR.VoidingDiaryCode = 1 Then
                    ' The day count is needed only when a voiding diary was kept. Zero or a
                    ' negative value from the integer input is rejected.
                    ldlR.VoidingDiaryDays = E4bIntegerInput.Value
                    If ldlR.VoidingDiaryDays <= 0 Then
                        frmLtcDRG.ErrCheck("배뇨일지 작성일수를 입력하세요.!!", E4bIntegerInput, 2)
                        patRecordSetting = False
                        Exit Function
                    End If
                End If

                '-----------------------------------
                '[환자평가표 F영역 기록 셋팅]
                '-----------------------------------
                passCn = False
                ' Twenty-seven disease boxes map onto DiseaseFlags(1..27), and slot 28 is set to 1
                ' only when none is checked. Slot 1 also gates the diabetes glucose and HbA1c
                ' inputs below.
                For ix As Integer = 1 To 27
                    ldlR.DiseaseFlags(ix) = IIf(chkF1(ix).Checked, 1, 0)
                    If ldlR.DiseaseFlags(ix) = 1 Then
                        passCn = True
                    End If
                Next
                ldlR.DiseaseFlags(28) = IIf(passCn, 0, 1)
                If ldlR.DiseaseFlags(1) = 1 Then
                    ldlR.GlucoseTestCode = IIf(optF1a1a_1.Checked, "1", "0")
                    If ldlR.GlucoseTestCode = "1" Then
                        ' A non-numeric glucose box does not raise an error. The field simply
                        ' keeps its init() value, and the 0..999 range test still runs on it. At
                        ' least one of the two readings must end up non-zero: for example, fasting
                        ' 0 and post-meal 180 passes, while 0 and 0 is rejected.
                        If IsNumeric(txtF1a1b_1.Text) Then ldlR.FastingGlucose = txtF1a1b_1.Text
                        If ldlR.FastingGlucose < 0 Or ldlR.FastingGlucose > 999 Then
                            frmLtcDRG.ErrCheck("당뇨(공복시혈당)검사 결과값이 유효값(0~999)을 벗어났습니다.!!", txtF1a1b_1, 3)
                            patRecordSetting = False
                            Exit Function
                        End If
                        If IsNumeric(txtF1a1b_2.Text) Then ldlR.PostprandialGlucose = txtF1a1b_2.Text
                        If ldlR.PostprandialGlucose < 0 Or ldlR.PostprandialGlucose > 999 Then
                            frmLtcDRG.ErrCheck("당뇨(식후2시간혈당)검사 결과값이 유효값(0~999)을 벗어났습니다.!!", txtF1a1b_2, 3)
                            patRecordSetting = False
                            Exit Function
                        End If
                        If ldlR.FastingGlucose = 0 And ldlR.PostprandialGlucose = 0 Then
                            frmLtcDRG.ErrCheck("당뇨 `공복시혈당`이나 `식후2시간혈당`중 하나는 입력해야 합니다.!!", txtF1a1b_1, 3)
                            patRecordSetting = False
                            Exit Function
                        End If
                    End If

                    ldlR.HbA1cTestCode = IIf(optF1a2a_1.Checked, "1", "0")
                    If ldlR.HbA1cTestCode = "1" Then
                        If Not IsNumeric(txtF1a2b_1.Text) Then
                            frmLtcDRG.ErrCheck("당뇨(당화혈색소)검사 결과값이 잘못 되었습니다.!!", txtF1a2b_1, 3)
                            patRecordSetting = False
                            Exit Function
                        Else
                            ' Both bounds are exclusive, so 0 and 99.9 are rejected and, at one
                            ' decimal place, 0.1..99.8 are accepted. This matches the message.
                            ldlR.HbA1cValue = txtF1a2b_1.Text
                            If ldlR.HbA1cValue <= 0 Or ldlR.HbA1cValue >= 99.9 Then
                                frmLtcDRG.ErrCheck("당뇨(당화혈색소)검사 결과값이 유효값(0.1~99.8)을 벗어났습니다.!!", txtF1a2b_1, 3)
                                patRecordSetting = False
                                Exit Function
                            End If
                            ' The dashes are stripped, and the digits are then rebuilt as
                            ' "0000-00-00" and tested with IsDate. This checks the stored digits
                            ' themselves rather than the raw control text.
                            ldlR.HbA1cTestDate = Replace(SectionF1DateInput2.Text, "-", "")
                            Dim chkDate As String = Format(Val(ldlR.HbA1cTestDate), "0000-00-00")
                            If Not IsDate(chkDate) Then
                                frmLtcDRG.ErrCheck("당뇨(당화혈색소)검사 검사일자가 잘못 입력되었습니다.!!", SectionF1DateInput2, 3)
                                patRecordSetting = False
                                Exit Function
                            Else
                                ' The two HbA1c date warnings are separate If blocks, not ElseIf.
                                ' Since Pymd3 is always earlier than Ymd, at most one of them can
                                ' fire for a given date.
                                If ldlR.HbA1cTestDate < ldlR.Pymd3 Then
                                    If modCommon.Msg("당뇨(당화혈색소)검사 검사일자가 3개월 이전으로 입력되었습니다.!!" & vbCrLf & _
                                                     "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 2, "") = MsgBoxResult.No Then
                                        frmLtcDRG.ErrCheck("", SectionF1DateInput2, 3)
                                        patRecordSetting = False
                                        Exit Function
                                    End If
                                End If

                                If ldlR.HbA1cTestDate > ldlR.Ymd Then
                                    If modCommon.Msg("당뇨(당화혈색소)검사 검사일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & _
                                                     "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 2, "") = MsgBoxResult.No Then
                                        frmLtcDRG.ErrCheck("", SectionF1DateInput2, 3)
                                        patRecordSetting = False
                                        Exit Function
                                    End If
                                End If

                            End If

                        End If
                    End If
                End If
                passCn = False
                For ix As Integer = 1 To 7
                    ' Seven nutrition problems fill slots 1..7, and slot 8 is the derived "none"
                    ' flag. Nothing else in this method reads these flags.
                    ldlR.NutritionDisorderFlags(ix) = IIf(chkF2(ix).Checked, 1, 0)
                    If ldlR.NutritionDisorderFlags(ix) = 1 Then
                        passCn = True
                    End If
                Next
                ldlR.NutritionDisorderFlags(8) = IIf(passCn, 0, 1)
                '-----------------------------------
                '[환자평가표 G영역 기록 셋팅]
                '-----------------------------------
                passCn = False
                For ix As Integer = 1 To 5
                    ldlR.HealthProblemFlags(ix) = IIf(chkG1(ix).Checked, 1, 0)
                    If ldlR.HealthProblemFlags(ix) = 1 Then
                        passCn = True
                    End If
                Next
                ldlR.HealthProblemFlags(6) = IIf(passCn, 0, 1)
                ' Health problem 1 requires a numeric body temperature, a fever day count above
                ' zero, and the work-up answer.
                If ldlR.HealthProblemFlags(1) = 1 Then
                    If Not IsNumeric(txtG1a_1.Text) Then
                        frmLtcDRG.ErrCheck("체온 정보가 입력되지 않았습니다.!!", txtG1a_1, 3)
                        patRecordSetting = False
                        Exit Function
                    Else
                        ldlR.BodyTemperature = txtG1a_1.Text
                        ' Values below 30, or 45 and above, only ask the user to confirm. The hard
                        ' limit 0 <= t < 99.9 is applied afterwards, so a confirmed 46 is stored,
                        ' but 99.9 or a negative value is always rejected.
                        If ldlR.BodyTemperature < 30 Then
                            If modCommon.Msg("체온입력값이 30미만으로 입력되었습니다." & vbCrLf & vbCrLf & _
                                             " 계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", txtG1a_1, 3)
                                patRecordSetting = False
                                Exit Function
                            End If
                        ElseIf ldlR.BodyTemperature >= 45 Then
                            If modCommon.Msg("체온입력값이 45이상으로 입력되었습니다." & vbCrLf & vbCrLf & _
                                             " 계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", txtG1a_1, 3)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If

                        If Not (ldlR.BodyTemperature >= 0 And ldlR.BodyTemperature < 99.9) Then
                            frmLtcDRG.ErrCheck("체온 유효값(0~99.8)이 벗어났습니다.!!", txtG1a_1, 3)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.FeverWorkupCode = IIf(optG1a2_1.Checked, 1, 0)
                        ldlR.FeverDays = G1aIntegerInput.Value
                        If ldlR.FeverDays <= 0 Then
                            frmLtcDRG.ErrCheck("발열 일수를 입력하세요.!!", G1aIntegerInput, 3)
                            patRecordSetting = False
                            Exit Function
                        End If
                    End If
                End If

                ldlR.PainFrequencyCode = RValue(optG2a)
                ' Pain scores are read only for frequency codes "1" and "2". Val turns blank boxes
                ' into 0, which counts as "not entered".
                Select Case Trim(ldlR.PainFrequencyCode)
                    Case "1", "2"
                        ldlR.VasCode = Val(txtG2b_1.Text)
                        If ldlR.VasCode < 0 Or ldlR.VasCode > 10 Then
                            frmLtcDRG.ErrCheck("시각통증등급(VAS) 점수가 유효값(0~10)을 벗어났습니다.!!", txtG2b_1, 3)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.NrsCode = Val(txtG2b_2.Text)
                        If ldlR.NrsCode < 0 Or ldlR.NrsCode > 10 Then
                            frmLtcDRG.ErrCheck("숫자통증등급(NRS) 점수가 유효값(0~10)을 벗어났습니다.!!", txtG2b_2, 3)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.FpsCode = Val(txtG2b_3.Text)
                        If ldlR.FpsCode < 0 Or ldlR.FpsCode > 5 Then
                            frmLtcDRG.ErrCheck("얼굴통증등급(FPS) 점수가 유효값(1, 2, 3, 4, 5)을 벗어났습니다.!!", txtG2b_3, 3)
                            patRecordSetting = False
                            Exit Function
                        End If

                        ' Exactly one of VAS, NRS and FPS must be above zero. For example, VAS 3
                        ' with NRS 0 and FPS 0 gives yNum 1 and passes, VAS 3 with NRS 4 gives
                        ' yNum 2 and is rejected, and all zero is rejected with a message box.
                        ' Each score is range-checked before this count; FPS is bounded to 0..5 in
                        ' code.
                        If ldlR.VasCode <= 0 And ldlR.NrsCode <= 0 And ldlR.FpsCode <= 0 Then
                            Call modCommon.Msg("통증 등급을 입력하셔야 합니다.!!", MessageBoxButtons.OK, 1, "")
                            patRecordSetting = False
                            Exit Function
                        Else
                            Dim yNum As Integer = 0
                            If ldlR.VasCode > 0 Then yNum = yNum + 1
                            If ldlR.NrsCode > 0 Then yNum = yNum + 1
                            If ldlR.FpsCode > 0 Then yNum = yNum + 1
                            If yNum > 1 Then
                                frmLtcDRG.ErrCheck("통증 강도는 셋중 하나만 입력해야합니다.!!", txtG2b_1, 3)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If

                        ' The two pain-treatment answers are recorded only inside the "1"/"2"
                        ' branch, so for other pain frequencies they keep their init() values.
                        ldlR.PainTreatmentCode = IIf(optG2c1_1.Checked, 1, 0)
                        ldlR.CancerPainTreatmentCode = IIf(optG2c2_1.Checked, 1, 0)
                End Select

                ldlR.FallPast30DaysCode = RValue(optG3a)
                ldlR.Fall31To180DaysCode = RValue(optG3b)
                ldlR.TerminalIllnessCode = IIf(optG4_1.Checked, 1, 0)

                '-----------------------------------
                '[환자평가표 H영역 기록 셋팅]
                '-----------------------------------
                ldlR.SwallowingDifficultyCode = IIf(optH1_1.Checked, 1, 0)
                ldlR.WeightMeasuredCode = IIf(optH21a_1.Checked, 1, 0)
                If ldlR.WeightMeasuredCode = 1 Then
                    If Not IsNumeric(txtH21b_1.Text) Then
                        frmLtcDRG.ErrCheck("체중 입력이 잘 못되었습니다.!!", txtH21b_1, 4)
                        patRecordSetting = False
                        Exit Function
                    Else
                        ldlR.BodyWeight = txtH21b_1.Text
                        ' Weight must be above 0 and at most 999.8. Its date is rebuilt as
                        ' "0000-00-00" and tested with IsDate. A date before Startymd or after Ymd
                        ' only asks for confirmation.
                        If ldlR.BodyWeight <= 0 Or ldlR.BodyWeight > 999.8 Then
                            frmLtcDRG.ErrCheck("체중이 유효값(0.1~999.8)을 벗어났습니다.!!", txtH21b_1, 4)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.WeightMeasureDate = Replace(H21bDateTimeInput.Text, "-", "")
                        Dim chkDate As String = Format(Val(ldlR.WeightMeasureDate), "0000-00-00")
                        If Not IsDate(chkDate) Then
                            frmLtcDRG.ErrCheck("체중측정일자가 잘 못 입력되었습니다.!!", H21bDateTimeInput, 4)
                            patRecordSetting = False
                            Exit Function
                        End If
                        If ldlR.WeightMeasureDate < ldlR.Startymd Then
                            If modCommon.Msg("체중측정일자가 시작일자 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", H21bDateTimeInput, 4)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If
                        If ldlR.WeightMeasureDate > ldlR.Ymd Then
                            If modCommon.Msg("체중측정일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 2, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", H21bDateTimeInput, 4)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If
                    End If
                End If

                ldlR.WeightLossCode = RValue(optH22)
                ldlR.HeightMeasuredCode = IIf(optH23a_1.Checked, 1, 0)
                If ldlR.HeightMeasuredCode = 1 Then
                    If Not IsNumeric(txtH23b_1.Text) Then
                        frmLtcDRG.ErrCheck("키 입력이 잘 못되었습니다.!!", txtH23b_1, 4)
                        patRecordSetting = False
                        Exit Function
                    Else
                        ldlR.BodyHeight = txtH23b_1.Text
                        ' Height must be in 20..250. Its date is warned against Fibymd, the first
                        ' admission date, rather than Startymd as the weight date is. Both sides
                        ' of these comparisons are trimmed strings.
                        If ldlR.BodyHeight < 20 Or ldlR.BodyHeight > 250 Then
                            frmLtcDRG.ErrCheck("키 유효값(20~250)을 벗어났습니다.!!", txtH23b_1, 4)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.HeightMeasureDate = Replace(H23bDateTimeInput.Text, "-", "")
                        Dim chkDate As String = Format(Val(ldlR.HeightMeasureDate), "0000-00-00")
                        If Not IsDate(chkDate) Then
                            frmLtcDRG.ErrCheck("키 측정일자가 잘 못 입력되었습니다.!!", H23bDateTimeInput, 4)
                            patRecordSetting = False
                            Exit Function
                        End If

                        If Trim(ldlR.HeightMeasureDate) < Trim(ldlR.Fibymd) Then
                            If modCommon.Msg("키 측정일자가 최초입원일자 이전으로 입력되었습니다.!!" & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", H23bDateTimeInput, 4)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If

                        If Trim(ldlR.HeightMeasureDate) > Trim(ldlR.Ymd) Then
                            If modCommon.Msg("키 측정일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", H23bDateTimeInput, 4)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If
                    End If
                End If

                ldlR.ParenteralNutritionCode = IIf(optH3a_1.Checked, 1, 0)

                ldlR.TubeFeedingDoneCode = IIf(optH3b1_1.Checked, 1, 0)
                If ldlR.TubeFeedingDoneCode = 1 Then
                    ldlR.TubeFeedingDays = H3bInput.Value
                    If ldlR.TubeFeedingDays <= 0 Then
                        frmLtcDRG.ErrCheck("경관영양 실시일수를 입력하세요.!!", H3bInput, 4)
                        patRecordSetting = False
                        Exit Function
                    End If
                End If
                ' The calorie and fluid intake codes are read only when parenteral or tube feeding
                ' was done. Otherwise they keep their init() values.
                If ldlR.ParenteralNutritionCode = 1 Or ldlR.TubeFeedingDoneCode = 1 Then
                    ldlR.CalorieIntakeCode = RValue(optH4a)
                    ldlR.FluidIntakeCode = RValue(optH4b)
                End If


                '-----------------------------------
                '[환자평가표 I영역 기록 셋팅]
                '-----------------------------------
                ldlR.PressureUlcerCounts = sheetRowValues.Invoke(sprI1.Sheets(0), 0, 1, 4, 4)
                ldlR.VascularUlcerCounts = sheetRowValues.Invoke(sprI1.Sheets(0), 1, 1, 4, 4)

                ldlR.NewPressureUlcerCode = IIf(optI2a_1.Checked, 1, 0)
                ' The integer flag is used directly as a condition, so any non-zero value counts
                ' as True. The onset date is checked the same way as the weight date, with a
                ' warning only for dates after the write date.
                If ldlR.NewPressureUlcerCode Then
                    ldlR.NewPressureUlcerDate = Replace(dtiI2b.Text, "-", "")
                    Dim chkDate As String = Format(Val(ldlR.NewPressureUlcerDate), "0000-00-00")
                    If Not IsDate(chkDate) Then
                        frmLtcDRG.ErrCheck("욕창 발생일자가 잘 못 입력되었습니다.!!", dtiI2b, 4)
                        patRecordSetting = False
                        Exit Function
                    End If
                    If Trim(ldlR.NewPressureUlcerDate) > Trim(ldlR.Ymd) Then
                        If modCommon.Msg("욕창 발생일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                         "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 2, "") = MsgBoxResult.No Then
                            frmLtcDRG.ErrCheck("", dtiI2b, 4)
                            patRecordSetting = False
                            Exit Function
                        End If
                    End If
                End If

                ldlR.PressureUlcerHistoryCode = RValue(optI3)

                passCn = False
                For ix As Integer = 1 To 4
                    ldlR.OtherSkinProblemFlags(ix) = IIf(chkI4(ix).Checked, 1, 0)
                    If ldlR.OtherSkinProblemFlags(ix) = 1 Then
                        passCn = True
                    End If
                Next
                ldlR.OtherSkinProblemFlags(5) = IIf(passCn, 0, 1)

                passCn = False
                For ix As Integer = 1 To 7
                    ldlR.SkinTreatmentFlags(ix) = IIf(chkI5(ix).Checked, 1, 0)
                    If ldlR.SkinTreatmentFlags(ix) = 1 Then
                        passCn = True
                    End If
                Next
                ldlR.SkinTreatmentFlags(8) = IIf(passCn, 0, 1)

                ' Treatments 4 and 5 each need at least one dressing site, foot or non-foot,
                ' chosen. The site codes are read only when their treatment is checked.
                If ldlR.SkinTreatmentFlags(4) = 1 Then
                    ldlR.UlcerDressingFootCode = IIf(chkI5d_1.Checked, 1, 0)
                    ldlR.UlcerDressingNonFootCode = IIf(chkI5d_2.Checked, 1, 0)
                    If ldlR.UlcerDressingFootCode = 0 And ldlR.UlcerDressingNonFootCode = 0 Then
                        frmLtcDRG.ErrCheck("피부궤양(욕창및울혈성궤양)이 체크되었을때는 드레싱부위 1.발 2.발이외중 하나는 선택하여야 합니다.!!", _
                                 chkI5d_1, 4)
                        patRecordSetting = False
                        Exit Function
                    End If
                End If

                If ldlR.SkinTreatmentFlags(5) = 1 Then
                    ldlR.OtherDressingFootCode = IIf(chkI5e_1.Checked, 1, 0)
                    ldlR.OtherDressingNonFootCode = IIf(chkI5e_2.Checked, 1, 0)
                    If ldlR.OtherDressingFootCode = 0 And ldlR.OtherDressingNonFootCode = 0 Then
                        frmLtcDRG.ErrCheck("피부궤양(욕창및울혈성궤양)이외가 체크되었을때는 드레싱부위 1.발 2.발이외중 하나는 선택하여야 합니다.!!", _
                                 chkI5e_1, 4)
                        patRecordSetting = False
                        Exit Function
                    End If
                End If

                '-----------------------------------
                '[환자평가표 J영역 기록 셋팅]
                '-----------------------------------
                ldlR.InjectionFrequencyCode = RValue(optJ1)
                ' The J-section answers are recorded with no validation and never stop the save.
                ldlR.BpsdMedicationCode = IIf(optJ2_1.Checked, 1, 0)
                ldlR.DementiaMedicationCode = IIf(optJ3_1.Checked, 1, 0)
                ldlR.MedicationCountCode = RValue(optJ4)


                '-----------------------------------
                '[환자평가표 K영역 기록 셋팅]
                '-----------------------------------
                passCn = False
                For ix As Integer = 1 To 10
                    ldlR.SpecialTreatmentFlags(ix) = IIf(chkK1(ix).Checked, 1, 0)
                    If ldlR.SpecialTreatmentFlags(ix) = 1 Then
                        passCn = True
                    End If
                Next
                ' Slot 11 is the "none" flag for the ten special treatments. Treatments 1, 5 and 9
                ' each need extra inputs before the save can go on.
                ldlR.SpecialTreatmentFlags(11) = IIf(passCn, 0, 1)

                If ldlR.SpecialTreatmentFlags(1) = 1 Then
                    ldlR.IvMedicationDays = K1aIntegerInput.Value
                    If ldlR.IvMedicationDays <= 0 Then
                        frmLtcDRG.ErrCheck("정맥주사 투여일수를 입력하세요.!!", K1aIntegerInput, 5)
                        patRecordSetting = False
                        Exit Function
                    End If
                End If
                If ldlR.SpecialTreatmentFlags(5) = 1 Then
                    If Not IsNumeric(txtK1e_1.Text) Then
                        frmLtcDRG.ErrCheck("산소포화도 입력이 잘 못되었습니다.!!", txtK1e_1, 5)
                        patRecordSetting = False
                        Exit Function
                    End If
                    ldlR.OxygenSaturation = txtK1e_1.Text
                    ' Oxygen saturation accepts any numeric value in 0..999.9. Oxygen days go
                    ' through CInt(CSng(...)) rounding and must then fall in 0..99.
                    If ldlR.OxygenSaturation < 0 Or ldlR.OxygenSaturation > 999.9 Then
                        frmLtcDRG.ErrCheck("산소포화도 유효값을 벗어났습니다.!!", txtK1e_1, 5)
                        patRecordSetting = False
                        Exit Function
                    End If
                    If Not IsNumeric(txtK1e_2.Text) Then
                        frmLtcDRG.ErrCheck("산소투여일수 입력이 잘 못되었습니다.!!", txtK1e_2, 5)
                        patRecordSetting = False
                        Exit Function
                    End If
                    ldlR.OxygenDays = CInt(CSng(txtK1e_2.Text))
                    If ldlR.OxygenDays < 0 Or ldlR.OxygenDays > 99 Then
                        frmLtcDRG.ErrCheck("산소투여일수 유효값을 벗어났습니다.!!", txtK1e_2, 5)
                        patRecordSetting = False
                        Exit Function
                    End If
                End If

                If ldlR.SpecialTreatmentFlags(9) = 1 Then
                    ldlR.VentilatorPersonalCode = IIf(optK1i1_1.Checked, 1, 0)
                    ldlR.VentilatorHospitalCode = IIf(optK1i2_1.Checked, 1, 0)
                    ' With a ventilator in use, at least one of the personal or hospital options
                    ' must be "yes". The error focuses the surrounding panel rather than a single
                    ' option.
                    If ldlR.VentilatorPersonalCode = 0 And ldlR.VentilatorHospitalCode = 0 Then
                        frmLtcDRG.ErrCheck("인공호흡기를 사용시 적어도 1개이상 부위값에 체크해야합니다.!!", K1i1Panel, 5)
                        patRecordSetting = False
                        Exit Function
                    End If
                End If


                ' This is the last check. On failure it does not use Exit Function but lets the
                ' Else branch be skipped, so the method ends returning False.
                ldlR.RehabTherapyDays = Val(txtK2.Text)
                If ldlR.RehabTherapyDays < 0 Or ldlR.RehabTherapyDays > 7 Then
                    frmLtcDRG.ErrCheck("전문재활치료를 실시일수가 유효값(0~7)을 벗어났습니다.!!", txtK2, 5)
                    patRecordSetting = False
                Else


                    ' The note text, the three signature tags and True are set only after every
                    ' section has passed. An early exit therefore leaves Etc8 and the signature
                    ' fields at their init() values.
                    ldlR.Etc8 = GetStr(Trim(txtChamgo.Text), 0)

                    ldlR.inSign = Trim(picNurseSign.Tag)
                    ldlR.nurSign = Trim(txtNurse.Tag)
                    ldlR.docSign = Trim(picDoctorSign.Tag)

                    patRecordSetting = True
                End If


            End If
        End If
    End Function

End Class
End Namespace
