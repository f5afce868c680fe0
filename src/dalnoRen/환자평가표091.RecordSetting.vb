Imports ComPublic.Func
Imports FarPoint.Win.Spread
Imports cspModCommon

Namespace dalnoRen
Partial Public Class 환자평가표091
    Inherits UserControl
    Implements ILtcDRGControls, ILtcDrgFuns

    ''' <summary>
    ''' Checks the form top to bottom and fills ldlR for saving. It stops at the first failing
    ''' field, shows its message and returns False. True is returned only when every check has
    ''' passed. On False the caller still holds the record filled up to the failing field.
    ''' </summary>
    Public Function patRecordSetting(ByRef ldlR As Structures.emrLtcDrgListRecord) As Boolean Implements ILtcDrgFuns.patRecordSetting

        ' Copies cells sCol..eCol of one row into elements 1 onward; element 0 stays 0. With sCol
        ' 1, eCol 4 and arrLength 4, the array has 5 slots and only slots 1 to 4 are filled. More
        ' columns than arrLength overruns the array. Non-numeric cells become 0 through Val.
        Dim sPos = Function(Sv As SheetView, Row As Integer, sCol As Integer, eCol As Integer, arrLength As Integer) As Integer()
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

        ' The caller's record is always replaced, so nothing from an earlier call survives into
        ' this one.
        ldlR = New Structures.emrLtcDrgListRecord
        ldlR.init()

        ldlR.Saup = ADKey.Saup
        ldlR.YoyangKiho = modCommon.WKSREC(Val(ADKey.Saup)).Yoyangno
        ' For Yuhyung "08" the code becomes SYoyangNo with a trailing "0". It must still pass the
        ' 7 to 8 digit check further down, so SYoyangNo needs 6 or 7 digits.
        If Trim(ADKey.Yuhyung) = "08" Then ldlR.YoyangKiho = modCommon.WKSREC(ADKey.Saup).SYoyangNo & "0"
        ldlR.Chart = ADKey.Chart : ldlR.Yuhyung = ADKey.Yuhyung
        ldlR.Fibymd = ADKey.Fibymd
        ldlR.Ibymd = ADKey.Ibymd : ldlR.Startymd = ADKey.Startymd
        ldlR.Jinchal = ADKey.Jinchal
        ldlR.Suname = ADKey.Suname
        ldlR.Sex = ADKey.Sex : ldlR.Nai = ADKey.Nai : ldlR.Jumin = ADKey.Jumin
        ldlR.Byungsil = ADKey.Byungsil

        ldlR.doctorName = Trim(txtDoctor.Text)
        ldlR.Tester = Trim(txtNurse.Text)
        ' The doctor is checked before the evaluator, so when both are blank the focus lands on
        ' the doctor field.
        If Trim(ldlR.doctorName) = "" Then
            ' The last ErrCheck argument is 0 throughout this first block and rises section by
            ' section further down. A field moved to another section should take the number its
            ' neighbours use.
            frmLtcDRG.ErrCheck("환자평가표의 의사명을 입력하세요.!!", txtDoctor, 0)
            patRecordSetting = False
            Exit Function
        ElseIf Trim(ldlR.Tester) = "" Then
            frmLtcDRG.ErrCheck("환자평가표의 평가자를 입력하세요.!!", txtNurse, 0)
            patRecordSetting = False
            Exit Function
        Else

            ' Only one of docUser and nurUser is set, depending on whether the logged-in user's Bu
            ' is "06".
            If LusrR.Bu = "06" Then ldlR.docUser = LusrR.ID Else ldlR.nurUser = LusrR.ID

            ' Uses Or, not OrElse, so every condition is evaluated; the message points to the
            ' business settings rather than to a field.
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
                ' Ymd is an 8-character yyyyMMdd string. Every date check below compares such
                ' strings with < and >, which orders correctly only while both sides are 8 digits
                ' with no separators.
                ldlR.Ymd = Format(frmLtcDRG.dtpYmd.Value, "yyyyMMdd")
                ' The number is turned back into yyyy-MM-dd text so it can become a Date. The
                ' 8-digit value gains two dashes, splitting it into a 4-digit year, a 2-digit
                ' month and a 2-digit day.
                Dim sYmd As Date = Format(Val(ldlR.Ymd), "0000-00-00")
                ' Lower bound for the 12-month checks (CDR, GDS). DateAdd keeps the day within the
                ' target month, so the 31st moved into a 30-day month lands on the 30th.
                Dim inYmd As String = Format(DateAdd(DateInterval.Month, -12, sYmd), "yyyyMMdd")
                ' Lower bound for the 6-month K-MMSE check.
                ldlR.Pymd6 = Format(DateAdd(DateInterval.Month, -6, sYmd), "yyyyMMdd")
                ' Lower bound for the 3-month check on the glycated haemoglobin test date.
                ldlR.Pymd3 = Format(DateAdd(DateInterval.Month, -3, sYmd), "yyyyMMdd")
                ldlR.Gubun = RValue(optA5)
                ' Stay and Career are read only when Gubun is "1"; otherwise they keep the values
                ' set by init().
                If Trim(ldlR.Gubun) = "1" Then
                    ldlR.Stay = RValue(optA7)
                    ldlR.Career = RValue(optA8)
                End If
                ' IsNumeric is tested before Val because Val turns a blank box into 0 without
                ' complaint.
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

                ' The whole consciousness, orientation and feeding group is recorded only when
                ' Gubun is "1".
                If Trim(ldlR.Gubun) = "1" Then
                    ldlR.ConsciousnessScores(1) = IIf(optA10a_1.Checked, 1, 0)
                    ldlR.ConsciousnessScores(2) = IIf(optA10b_1.Checked, 1, 0)
                    ldlR.ConsciousnessScores(3) = IIf(optA10c_1.Checked, 1, 0)
                    ldlR.ConsciousnessScores(4) = IIf(optA10d_1.Checked, 1, 0)

                    ldlR.OrientationCode = RValue(optA11)
                    ' The respiration answers are read only when the orientation answer is "5".
                    If Trim(ldlR.OrientationCode) = "5" Then
                        ldlR.RespirationCode = RValue(optA12a)
                        For ix As Integer = 1 To 8
                            ldlR.RespirationScores(ix) = IIf(chkA12b(ix).Checked, 1, 0)
                        Next
                    End If

                    ' SwallowingCode is only ever set to 1 here, for orientation "2" or "4". In
                    ' every other case it keeps its init() value.
                    Select Case Trim(ldlR.OrientationCode)
                        Case "2", "4"
                            If optA13_1.Checked Then ldlR.SwallowingCode = 1
                    End Select

                    ldlR.FeedingScores(1) = IIf(chkA14_a.Checked, 1, 0)
                    ldlR.FeedingScores(2) = IIf(optA14b_1.Checked, 1, 0)
                    ldlR.FeedingScores(3) = IIf(optA14c_1.Checked, 1, 0)
                    ldlR.FeedingScores(4) = IIf(optA14d_1.Checked, 1, 0)
                    ldlR.FeedingScores(5) = IIf(optA14e_1.Checked, 1, 0)
                    ldlR.FeedingScores(6) = IIf(optA14f_1.Checked, 1, 0)
                    ldlR.FeedingScores(7) = IIf(optA14g_1.Checked, 1, 0)
                End If


                '-----------------------------------
                '[환자평가표 B영역 기록 셋팅]
                '-----------------------------------
                If optB1_1.Checked Then ldlR.DietCode = 1
                ' DietCode is set only when optB1_1 is checked, so the C block below runs only
                ' when it is not checked.
                If ldlR.DietCode = 0 Then
                    ldlR.DietNote = RValue(optB2)

                    ldlR.ComplaintCode = RValue(optC1)
                    ldlR.ComplaintNote = RValue(optC2)
                    ldlR.ComplaintDetail = RValue(optC3)
                    ldlR.ComplaintSummary = IIf(optC4_1.Checked, "1", "0")
                    For ix As Integer = 1 To 14
                        ' Array element ix is filled from spread row argument ix - 1, so element 1
                        ' matches the spread's first row.
                        ldlR.ComplaintItems(ix) = SpreadValue(sprC5, (ix - 1), 1, 4)
                    Next
                    ldlR.SkinCode = IIf(optC6a_1.Checked, "1", "0")
                    If Trim(ldlR.SkinCode) = "1" Then
                        If Not IsNumeric(txtC6b_1.Text) Then
                            frmLtcDRG.ErrCheck("K-MMSE점수가 입력되지 않았습니다.!!", txtC6b_1, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ' The text is converted to the field's type on assignment. IsNumeric above
                        ' keeps blank text out of this conversion.
                        ldlR.SkinScore = txtC6b_1.Text
                        If ldlR.SkinScore < 0 Or ldlR.SkinScore > 99 Then
                            frmLtcDRG.ErrCheck("K-MMSE점수가 유효값(0~99)을 벗어났습니다.!!", txtC6b_1, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        If Not IsDate(dtiC6b_2.Text) Then
                            frmLtcDRG.ErrCheck("K-MMSE검사일자가 잘 못 입력되었습니다.!!", dtiC6b_2, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.SkinNote = Replace(dtiC6b_2.Text, "-", "")
                        ' ElseIf means at most one prompt appears: older than 6 months, or later
                        ' than the form date. Answering Yes keeps the date as entered.
                        If ldlR.SkinNote < ldlR.Pymd6 Then
                            If modCommon.Msg("K-MMSE검사일자가 6개월 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", dtiC6b_2, 1)
                                patRecordSetting = False
                                Exit Function
                            End If
                        ElseIf ldlR.SkinNote > ldlR.Ymd Then
                            If modCommon.Msg("K-MMSE검사일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 2, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", dtiC6b_2, 1)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If
                    End If

                    ldlR.ExcretionCode = IIf(optC7a_1.Checked, 1, 0)
                    If Trim(ldlR.ExcretionCode) = "1" Then
                        If Not IsNumeric(txtC7b_1.Text) Then
                            frmLtcDRG.ErrCheck("CDR점수가 입력되지 않았습니다.!!", txtC7b_1, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.ExcretionRate = txtC7b_1.Text
                        If ldlR.ExcretionRate < 0 Or ldlR.ExcretionRate > 9.9 Then
                            frmLtcDRG.ErrCheck("CDR점수가 유효값(0~9.9)을 벗어났습니다.!!", txtC7b_1, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        If Not IsDate(dtiC7b_2.Text) Then
                            frmLtcDRG.ErrCheck("CDR검사일자가 잘 못 입력되었습니다.!!", dtiC7b_2, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.ExcretionNote = Replace(dtiC7b_2.Text, "-", "")
                        ' CDR uses the 12-month bound inYmd, not the 6-month bound used for
                        ' K-MMSE.
                        If ldlR.ExcretionNote < inYmd Then
                            If modCommon.Msg("CDR검사일자가 12개월 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", dtiC7b_2, 1)
                                patRecordSetting = False
                                Exit Function
                            End If
                        ElseIf ldlR.ExcretionNote > ldlR.Ymd Then
                            If modCommon.Msg("CDR검사일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 2, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", dtiC7b_2, 1)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If
                    End If

                    ldlR.ExcretionFrequency = IIf(optC7c_1.Checked, 1, 0)
                    If Trim(ldlR.ExcretionFrequency) = "1" Then
                        If Not IsNumeric(txtC7d_1.Text) Then
                            frmLtcDRG.ErrCheck("GDS점수가 입력되지 않았습니다.!!", txtC7d_1, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ' CInt rounds half to even after CSng, so 4.5 gives 4 and 5.5 gives 6. The
                        ' 0 to 9 check runs on the rounded value: 9.4 passes as 9, and 9.5 becomes
                        ' 10 and is rejected.
                        ldlR.ExcretionAid = CInt(CSng(txtC7d_1.Text))
                        If ldlR.ExcretionAid < 0 Or ldlR.ExcretionAid > 9 Then
                            frmLtcDRG.ErrCheck("GDS점수가 유효값(0~9)을 벗어났습니다.!!", txtC7d_1, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        If Not IsDate(dtiC7d_2.Text) Then
                            frmLtcDRG.ErrCheck("GDS검사일자가 잘 못 입력되었습니다.!!", dtiC7d_2, 1)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.ExcretionAidNote = Replace(dtiC7d_2.Text, "-", "")
                        If ldlR.ExcretionAidNote < inYmd Then
                            If modCommon.Msg("GDS검사일자가 12개월 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", dtiC7d_2, 1)
                                patRecordSetting = False
                                Exit Function
                            End If
                        ElseIf ldlR.ExcretionAidNote > ldlR.Ymd Then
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
                    ldlR.ActivityScores(ix) = SpreadValue(DetailSpread, (ix - 1), 1, 6)
                Next
                ldlR.ActivityCode = IIf(optD11_1.Checked, 1, 0)
                ' In a single-line If both statements after Then are conditional, so Etc11 is
                ' copied only when ADL is numeric.
                If IsNumeric(txtADL.Text) Then ldlR.ADL = txtADL.Text : ldlR.Etc11 = ldlR.ADL

                '-----------------------------------
                '[환자평가표 E영역 기록 셋팅]
                '-----------------------------------
                ldlR.CognitionCode = RValue(optE1)
                ldlR.CognitionLevel = RValue(optE2)
                ' passCn records whether any of items 1 to 7 is checked. Item 8 is then set as its
                ' opposite, so exactly one of "some item" and item 8 is 1.
                Dim passCn As Boolean = False
                For ix As Integer = 1 To 7
                    ldlR.BehaviorScores(ix) = IIf(chkE3(ix).Checked, 1, 0)
                    If ldlR.BehaviorScores(ix) = 1 Then
                        passCn = True
                    End If
                Next
                If passCn Then
                    ldlR.BehaviorScores(8) = 0
                    ' Item 7 requires a valid date. That date is checked only against the form
                    ' date, with no lower bound.
                    If ldlR.BehaviorScores(7) = 1 Then
                        If Not IsDate(SectionE3DateInput1.Text) Then
                            frmLtcDRG.ErrCheck("유치도뇨관 삽입/교체일자가 잘 못 입력되었습니다.!!", SectionE3DateInput1, 2)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.BehaviorGroupNote = Replace(SectionE3DateInput1.Text, "-", "")
                        If ldlR.BehaviorGroupNote > ldlR.Ymd Then
                            If modCommon.Msg("유치도뇨관 삽입/교체일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 2, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", SectionE3DateInput1, 2)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If
                    End If
                Else
                    ldlR.BehaviorScores(8) = 1
                End If
                ldlR.MoodScore = IIf(optE4a_1.Checked, 1, 0)
                If ldlR.MoodScore = 1 Then
                    ldlR.MoodFrequency = E4bIntegerInput.Value
                    ' A day count of zero or less is rejected when the item is checked.
                    If ldlR.MoodFrequency <= 0 Then
                        frmLtcDRG.ErrCheck("배뇨일지 작성일수를 입력하세요.!!", E4bIntegerInput, 2)
                        patRecordSetting = False
                        Exit Function
                    End If
                End If

                '-----------------------------------
                '[환자평가표 F영역 기록 셋팅]
                '-----------------------------------
                passCn = False
                For ix As Integer = 1 To 27
                    ldlR.MedicationScores(ix) = IIf(chkF1(ix).Checked, 1, 0)
                    If ldlR.MedicationScores(ix) = 1 Then
                        passCn = True
                    End If
                Next
                ' Item 28 is 1 only when none of items 1 to 27 is checked.
                ldlR.MedicationScores(28) = IIf(passCn, 0, 1)
                If ldlR.MedicationScores(1) = 1 Then
                    ldlR.MedicationNameA = IIf(optF1a1a_1.Checked, "1", "0")
                    If ldlR.MedicationNameA = "1" Then
                        ' Non-numeric text is skipped here, so the field keeps its earlier value
                        ' and is still range checked below.
                        If IsNumeric(txtF1a1b_1.Text) Then ldlR.MedicationDoseA = txtF1a1b_1.Text
                        If ldlR.MedicationDoseA < 0 Or ldlR.MedicationDoseA > 999 Then
                            frmLtcDRG.ErrCheck("당뇨(공복시혈당)검사 결과값이 유효값(0~999)을 벗어났습니다.!!", txtF1a1b_1, 3)
                            patRecordSetting = False
                            Exit Function
                        End If
                        If IsNumeric(txtF1a1b_2.Text) Then ldlR.MedicationUnitA = txtF1a1b_2.Text
                        If ldlR.MedicationUnitA < 0 Or ldlR.MedicationUnitA > 999 Then
                            frmLtcDRG.ErrCheck("당뇨(식후2시간혈당)검사 결과값이 유효값(0~999)을 벗어났습니다.!!", txtF1a1b_2, 3)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ' At least one of the fasting and two-hour results must be non-zero; a
                        ' blank box counts as zero only through the value it already held.
                        If ldlR.MedicationDoseA = 0 And ldlR.MedicationUnitA = 0 Then
                            frmLtcDRG.ErrCheck("당뇨 `공복시혈당`이나 `식후2시간혈당`중 하나는 입력해야 합니다.!!", txtF1a1b_1, 3)
                            patRecordSetting = False
                            Exit Function
                        End If
                    End If

                    ldlR.MedicationNameB = IIf(optF1a2a_1.Checked, "1", "0")
                    If ldlR.MedicationNameB = "1" Then
                        If Not IsNumeric(txtF1a2b_1.Text) Then
                            frmLtcDRG.ErrCheck("당뇨(당화혈색소)검사 결과값이 잘못 되었습니다.!!", txtF1a2b_1, 3)
                            patRecordSetting = False
                            Exit Function
                        Else
                            ldlR.MedicationDoseB = txtF1a2b_1.Text
                            ' Both ends are excluded, so 0 and 99.9 are rejected and the accepted
                            ' range is 0.1 to 99.8.
                            If ldlR.MedicationDoseB <= 0 Or ldlR.MedicationDoseB >= 99.9 Then
                                frmLtcDRG.ErrCheck("당뇨(당화혈색소)검사 결과값이 유효값(0.1~99.8)을 벗어났습니다.!!", txtF1a2b_1, 3)
                                patRecordSetting = False
                                Exit Function
                            End If
                            ldlR.MedicationUnitB = Replace(SectionF1DateInput2.Text, "-", "")
                            ' The date is checked after stripping the dashes and reformatting the
                            ' digits. Text that Val cannot read gives "0000-00-00", and an 8-digit
                            ' value with month 13 does not form a date, so IsDate rejects both.
                            Dim chkDate As String = Format(Val(ldlR.MedicationUnitB), "0000-00-00")
                            If Not IsDate(chkDate) Then
                                frmLtcDRG.ErrCheck("당뇨(당화혈색소)검사 검사일자가 잘못 입력되었습니다.!!", SectionF1DateInput2, 3)
                                patRecordSetting = False
                                Exit Function
                            Else
                                ' These two prompts are separate Ifs rather than ElseIf. Since
                                ' Pymd3 is always earlier than Ymd, only one of them can trigger.
                                If ldlR.MedicationUnitB < ldlR.Pymd3 Then
                                    If modCommon.Msg("당뇨(당화혈색소)검사 검사일자가 3개월 이전으로 입력되었습니다.!!" & vbCrLf & _
                                                     "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 2, "") = MsgBoxResult.No Then
                                        frmLtcDRG.ErrCheck("", SectionF1DateInput2, 3)
                                        patRecordSetting = False
                                        Exit Function
                                    End If
                                End If

                                If ldlR.MedicationUnitB > ldlR.Ymd Then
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
                    ldlR.MedicationFrequencies(ix) = IIf(chkF2(ix).Checked, 1, 0)
                    If ldlR.MedicationFrequencies(ix) = 1 Then
                        passCn = True
                    End If
                Next
                ldlR.MedicationFrequencies(8) = IIf(passCn, 0, 1)
                '-----------------------------------
                '[환자평가표 G영역 기록 셋팅]
                '-----------------------------------
                passCn = False
                For ix As Integer = 1 To 5
                    ldlR.NutritionScores(ix) = IIf(chkG1(ix).Checked, 1, 0)
                    If ldlR.NutritionScores(ix) = 1 Then
                        passCn = True
                    End If
                Next
                ldlR.NutritionScores(6) = IIf(passCn, 0, 1)
                If ldlR.NutritionScores(1) = 1 Then
                    If Not IsNumeric(txtG1a_1.Text) Then
                        frmLtcDRG.ErrCheck("체온 정보가 입력되지 않았습니다.!!", txtG1a_1, 3)
                        patRecordSetting = False
                        Exit Function
                    Else
                        ldlR.NutritionRate = txtG1a_1.Text
                        ' The under-30 and 45-or-over prompts only ask for confirmation. The hard
                        ' 0 to 99.8 check comes after them, so a confirmed value outside that
                        ' range is still rejected.
                        If ldlR.NutritionRate < 30 Then
                            If modCommon.Msg("체온입력값이 30미만으로 입력되었습니다." & vbCrLf & vbCrLf & _
                                             " 계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", txtG1a_1, 3)
                                patRecordSetting = False
                                Exit Function
                            End If
                        ElseIf ldlR.NutritionRate >= 45 Then
                            If modCommon.Msg("체온입력값이 45이상으로 입력되었습니다." & vbCrLf & vbCrLf & _
                                             " 계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", txtG1a_1, 3)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If

                        If Not (ldlR.NutritionRate >= 0 And ldlR.NutritionRate < 99.9) Then
                            frmLtcDRG.ErrCheck("체온 유효값(0~99.8)이 벗어났습니다.!!", txtG1a_1, 3)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.NutritionCode = IIf(optG1a2_1.Checked, 1, 0)
                        ' A fever day count of zero or less is rejected whenever item 1 is
                        ' checked.
                        ldlR.NutritionCount = G1aIntegerInput.Value
                        If ldlR.NutritionCount <= 0 Then
                            frmLtcDRG.ErrCheck("발열 일수를 입력하세요.!!", G1aIntegerInput, 3)
                            patRecordSetting = False
                            Exit Function
                        End If
                    End If
                End If

                ldlR.PainFrequencyCode = RValue(optG2a)
                Select Case Trim(ldlR.PainFrequencyCode)
                    Case "1", "2"
                        ' Val turns a blank box into 0, and 0 here means the scale was not used.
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
                        ' FPS allows 0 here as "not used", so its valid scores are 1 to 5 as the
                        ' message says.
                        If ldlR.FpsCode < 0 Or ldlR.FpsCode > 5 Then
                            frmLtcDRG.ErrCheck("얼굴통증등급(FPS) 점수가 유효값(1, 2, 3, 4, 5)을 벗어났습니다.!!", txtG2b_3, 3)
                            patRecordSetting = False
                            Exit Function
                        End If

                        ' Exactly one of VAS, NRS and FPS must be above 0. All zero is rejected
                        ' here and more than one is rejected just below.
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

                        ldlR.PainReliefScore = IIf(optG2c1_1.Checked, 1, 0)
                        ldlR.PainReliefNote = IIf(optG2c2_1.Checked, 1, 0)
                End Select

                ldlR.SkinRiskScore = RValue(optG3a)
                ldlR.SkinRiskCode = RValue(optG3b)
                ldlR.WoundCode = IIf(optG4_1.Checked, 1, 0)

                '-----------------------------------
                '[환자평가표 H영역 기록 셋팅]
                '-----------------------------------
                ldlR.FallCode = IIf(optH1_1.Checked, 1, 0)
                ldlR.FallHistoryCode = IIf(optH21a_1.Checked, 1, 0)
                If ldlR.FallHistoryCode = 1 Then
                    If Not IsNumeric(txtH21b_1.Text) Then
                        frmLtcDRG.ErrCheck("체중 입력이 잘 못되었습니다.!!", txtH21b_1, 4)
                        patRecordSetting = False
                        Exit Function
                    Else
                        ldlR.FallHistoryRate = txtH21b_1.Text
                        ' Weight must be above 0 and at most 999.8.
                        If ldlR.FallHistoryRate <= 0 Or ldlR.FallHistoryRate > 999.8 Then
                            frmLtcDRG.ErrCheck("체중이 유효값(0.1~999.8)을 벗어났습니다.!!", txtH21b_1, 4)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.FallHistoryNote = Replace(H21bDateTimeInput.Text, "-", "")
                        Dim chkDate As String = Format(Val(ldlR.FallHistoryNote), "0000-00-00")
                        If Not IsDate(chkDate) Then
                            frmLtcDRG.ErrCheck("체중측정일자가 잘 못 입력되었습니다.!!", H21bDateTimeInput, 4)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ' The weight date is warned against the start date, while the height date
                        ' below is warned against the first admission date.
                        If ldlR.FallHistoryNote < ldlR.Startymd Then
                            If modCommon.Msg("체중측정일자가 시작일자 이전으로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", H21bDateTimeInput, 4)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If
                        If ldlR.FallHistoryNote > ldlR.Ymd Then
                            If modCommon.Msg("체중측정일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 2, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", H21bDateTimeInput, 4)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If
                    End If
                End If

                ldlR.FallRiskCode = RValue(optH22)
                ldlR.FallEnvironmentCode = IIf(optH23a_1.Checked, 1, 0)
                If ldlR.FallEnvironmentCode = 1 Then
                    If Not IsNumeric(txtH23b_1.Text) Then
                        frmLtcDRG.ErrCheck("키 입력이 잘 못되었습니다.!!", txtH23b_1, 4)
                        patRecordSetting = False
                        Exit Function
                    Else
                        ldlR.FallEnvironmentRate = txtH23b_1.Text
                        If ldlR.FallEnvironmentRate < 20 Or ldlR.FallEnvironmentRate > 250 Then
                            frmLtcDRG.ErrCheck("키 유효값(20~250)을 벗어났습니다.!!", txtH23b_1, 4)
                            patRecordSetting = False
                            Exit Function
                        End If
                        ldlR.FallEnvironmentNote = Replace(H23bDateTimeInput.Text, "-", "")
                        Dim chkDate As String = Format(Val(ldlR.FallEnvironmentNote), "0000-00-00")
                        If Not IsDate(chkDate) Then
                            frmLtcDRG.ErrCheck("키 측정일자가 잘 못 입력되었습니다.!!", H23bDateTimeInput, 4)
                            patRecordSetting = False
                            Exit Function
                        End If

                        ' Both sides are trimmed so padding does not change the string order.
                        If Trim(ldlR.FallEnvironmentNote) < Trim(ldlR.Fibymd) Then
                            If modCommon.Msg("키 측정일자가 최초입원일자 이전으로 입력되었습니다.!!" & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", H23bDateTimeInput, 4)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If

                        If Trim(ldlR.FallEnvironmentNote) > Trim(ldlR.Ymd) Then
                            If modCommon.Msg("키 측정일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & _
                                             "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 1, "") = MsgBoxResult.No Then
                                frmLtcDRG.ErrCheck("", H23bDateTimeInput, 4)
                                patRecordSetting = False
                                Exit Function
                            End If
                        End If
                    End If
                End If

                ldlR.RestraintCode = IIf(optH3a_1.Checked, 1, 0)

                ldlR.RestraintDetail = IIf(optH3b1_1.Checked, 1, 0)
                If ldlR.RestraintDetail = 1 Then
                    ldlR.RestraintNote = H3bInput.Value
                    ' A day count of zero or less is rejected when the item is checked.
                    If ldlR.RestraintNote <= 0 Then
                        frmLtcDRG.ErrCheck("경관영양 실시일수를 입력하세요.!!", H3bInput, 4)
                        patRecordSetting = False
                        Exit Function
                    End If
                End If
                ' The H4 answers are read when either H3 item is checked; otherwise they keep
                ' their init() values.
                If ldlR.RestraintCode = 1 Or ldlR.RestraintDetail = 1 Then
                    ldlR.SafetyNoteA = RValue(optH4a)
                    ldlR.SafetyNoteB = RValue(optH4b)
                End If


                '-----------------------------------
                '[환자평가표 I영역 기록 셋팅]
                '-----------------------------------
                ldlR.NeedsScores = sPos.Invoke(sprI1.Sheets(0), 0, 1, 4, 4)
                ldlR.NeedsDetails = sPos.Invoke(sprI1.Sheets(0), 1, 1, 4, 4)

                ldlR.CarerCode = IIf(optI2a_1.Checked, 1, 0)
                ' This block runs only when optI2a_1 is checked. The date is rejected if invalid
                ' and only warned when it is later than the form date.
                If ldlR.CarerCode Then
                    ldlR.CarerNote = Replace(dtiI2b.Text, "-", "")
                    Dim chkDate As String = Format(Val(ldlR.CarerNote), "0000-00-00")
                    If Not IsDate(chkDate) Then
                        frmLtcDRG.ErrCheck("욕창 발생일자가 잘 못 입력되었습니다.!!", dtiI2b, 4)
                        patRecordSetting = False
                        Exit Function
                    End If
                    If Trim(ldlR.CarerNote) > Trim(ldlR.Ymd) Then
                        If modCommon.Msg("욕창 발생일자가 작성일자 이후로 입력되었습니다.!!" & vbCrLf & vbCrLf & _
                                         "계속 진행하시겠습니까?", MsgBoxStyle.YesNo, 2, "") = MsgBoxResult.No Then
                            frmLtcDRG.ErrCheck("", dtiI2b, 4)
                            patRecordSetting = False
                            Exit Function
                        End If
                    End If
                End If

                ldlR.FamilyCode = RValue(optI3)

                passCn = False
                For ix As Integer = 1 To 4
                    ldlR.SupportScores(ix) = IIf(chkI4(ix).Checked, 1, 0)
                    If ldlR.SupportScores(ix) = 1 Then
                        passCn = True
                    End If
                Next
                ' Item 5 is 1 only when none of items 1 to 4 is checked.
                ldlR.SupportScores(5) = IIf(passCn, 0, 1)

                passCn = False
                For ix As Integer = 1 To 7
                    ldlR.ServiceScores(ix) = IIf(chkI5(ix).Checked, 1, 0)
                    If ldlR.ServiceScores(ix) = 1 Then
                        passCn = True
                    End If
                Next
                ' Item 8 is 1 only when none of items 1 to 7 is checked.
                ldlR.ServiceScores(8) = IIf(passCn, 0, 1)

                ' When item 4 is checked, at least one of its two site boxes must be checked as
                ' well.
                If ldlR.ServiceScores(4) = 1 Then
                    ldlR.ServiceDayCode = IIf(chkI5d_1.Checked, 1, 0)
                    ldlR.ServiceDayNote = IIf(chkI5d_2.Checked, 1, 0)
                    If ldlR.ServiceDayCode = 0 And ldlR.ServiceDayNote = 0 Then
                        frmLtcDRG.ErrCheck("피부궤양(욕창및울혈성궤양)이 체크되었을때는 드레싱부위 1.발 2.발이외중 하나는 선택하여야 합니다.!!", _
                                 chkI5d_1, 4)
                        patRecordSetting = False
                        Exit Function
                    End If
                End If

                ' The same rule applies to item 5 and its own pair of site boxes.
                If ldlR.ServiceScores(5) = 1 Then
                    ldlR.ServiceEndCode = IIf(chkI5e_1.Checked, 1, 0)
                    ldlR.ServiceEndNote = IIf(chkI5e_2.Checked, 1, 0)
                    If ldlR.ServiceEndCode = 0 And ldlR.ServiceEndNote = 0 Then
                        frmLtcDRG.ErrCheck("피부궤양(욕창및울혈성궤양)이외가 체크되었을때는 드레싱부위 1.발 2.발이외중 하나는 선택하여야 합니다.!!", _
                                 chkI5e_1, 4)
                        patRecordSetting = False
                        Exit Function
                    End If
                End If

                '-----------------------------------
                '[환자평가표 J영역 기록 셋팅]
                '-----------------------------------
                ldlR.DischargePlanCode = RValue(optJ1)
                ldlR.DischargeReadiness = IIf(optJ2_1.Checked, 1, 0)
                ldlR.DischargeTarget = IIf(optJ3_1.Checked, 1, 0)
                ldlR.DischargeNotes = RValue(optJ4)


                '-----------------------------------
                '[환자평가표 K영역 기록 셋팅]
                '-----------------------------------
                passCn = False
                For ix As Integer = 1 To 10
                    ldlR.ScoreRecords(ix) = IIf(chkK1(ix).Checked, 1, 0)
                    If ldlR.ScoreRecords(ix) = 1 Then
                        passCn = True
                    End If
                Next
                ' Item 11 is 1 only when none of items 1 to 10 is checked.
                ldlR.ScoreRecords(11) = IIf(passCn, 0, 1)

                If ldlR.ScoreRecords(1) = 1 Then
                    ldlR.ScoreRecordCode = K1aIntegerInput.Value
                    If ldlR.ScoreRecordCode <= 0 Then
                        frmLtcDRG.ErrCheck("정맥주사 투여일수를 입력하세요.!!", K1aIntegerInput, 5)
                        patRecordSetting = False
                        Exit Function
                    End If
                End If
                If ldlR.ScoreRecords(5) = 1 Then
                    If Not IsNumeric(txtK1e_1.Text) Then
                        frmLtcDRG.ErrCheck("산소포화도 입력이 잘 못되었습니다.!!", txtK1e_1, 5)
                        patRecordSetting = False
                        Exit Function
                    End If
                    ldlR.ScoreRecordRate = txtK1e_1.Text
                    If ldlR.ScoreRecordRate < 0 Or ldlR.ScoreRecordRate > 999.9 Then
                        frmLtcDRG.ErrCheck("산소포화도 유효값을 벗어났습니다.!!", txtK1e_1, 5)
                        patRecordSetting = False
                        Exit Function
                    End If
                    If Not IsNumeric(txtK1e_2.Text) Then
                        frmLtcDRG.ErrCheck("산소투여일수 입력이 잘 못되었습니다.!!", txtK1e_2, 5)
                        patRecordSetting = False
                        Exit Function
                    End If
                    ' Rounded half to even like the GDS score, so 99.5 becomes 100 and fails the 0
                    ' to 99 check.
                    ldlR.ScoreRecordNote = CInt(CSng(txtK1e_2.Text))
                    If ldlR.ScoreRecordNote < 0 Or ldlR.ScoreRecordNote > 99 Then
                        frmLtcDRG.ErrCheck("산소투여일수 유효값을 벗어났습니다.!!", txtK1e_2, 5)
                        patRecordSetting = False
                        Exit Function
                    End If
                End If

                If ldlR.ScoreRecords(9) = 1 Then
                    ldlR.ScoreRecordFlag1 = IIf(optK1i1_1.Checked, 1, 0)
                    ldlR.ScoreRecordFlag2 = IIf(optK1i2_1.Checked, 1, 0)
                    ' At least one of the two options must be set when item 9 is checked.
                    If ldlR.ScoreRecordFlag1 = 0 And ldlR.ScoreRecordFlag2 = 0 Then
                        frmLtcDRG.ErrCheck("인공호흡기를 사용시 적어도 1개이상 부위값에 체크해야합니다.!!", K1i1Panel, 5)
                        patRecordSetting = False
                        Exit Function
                    End If
                End If


                ' Val turns a blank box into 0, which is valid. A failure here does not exit, but
                ' the function still returns False because True is set only in the Else branch.
                ldlR.SummaryCode = Val(txtK2.Text)
                If ldlR.SummaryCode < 0 Or ldlR.SummaryCode > 7 Then
                    frmLtcDRG.ErrCheck("전문재활치료를 실시일수가 유효값(0~7)을 벗어났습니다.!!", txtK2, 5)
                    patRecordSetting = False
                Else


                    ldlR.Etc8 = GetStr(Trim(txtChamgo.Text), 0)

                    ' The signatures come from the Tag properties. A Tag that is Nothing becomes
                    ' an empty string through Trim.
                    ldlR.inSign = Trim(picNurseSign.Tag)
                    ldlR.nurSign = Trim(txtNurse.Tag)
                    ldlR.docSign = Trim(picDoctorSign.Tag)

                    ' This is the only place the function returns True.
                    patRecordSetting = True
                End If


            End If
        End If
    End Function

End Class
End Namespace
