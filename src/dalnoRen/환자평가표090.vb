' Loads one assessment record into a tabbed form of option-button arrays, check-box groups and
' three spreadsheets, and resets that form to its default answers. LtcDRGClear returns every
' section to its default option, and LtcDRGDisplay then fills the controls from an
' emrLtcDrgListRecord. LtcDRGDisplay only ever sets checks and cells to True and never unchecks
' them, so it relies on a clear beforehand to remove earlier answers. Both methods share
' frmLtcDRG, LusrR and WSREC, and the signature pictures follow the WSREC.Setup240 switch. The
' Repeat and nRepeat flags keep the signatures already on the form when the same record is shown
' again.
Imports dalnoRen.Structures
Imports cspModCommon
Imports cspModComSpread

Namespace dalnoRen
Partial Public Class 환자평가표090
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls
    Implements ILtcDrgFuns

    ''' <summary>
    ''' Panel that FocusToPanelA5 focuses before tabbing to the next control.
    ''' </summary>
    Public WithEvents pnlA5 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Passing False for SetFocusColor skips RadioButtonFocusEvent. userInfo is created here, and
    ''' LtcDRGClear hides it later, so that method assumes this constructor has run.
    ''' </summary>
    Public Sub New(Optional SetFocusColor As Boolean = True)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        tabPatient.SelectedTabIndex = 0
        Call SpreadSetCursor(Me)
        If SetFocusColor Then Call RadioButtonFocusEvent(Me)
        userInfo = New user평가표정보조회(Me)
    End Sub

    ''' <summary>
    ''' The signature labels and pictures appear only when Setup240 is "Y" in any letter case.
    ''' Exactly one erase button is shown: the doctor one when LusrR.Bu is "06", otherwise the nurse
    ''' one.
    ''' </summary>
    Private Sub 환자평가표201911_Load(sender As Object, e As EventArgs) Handles Me.Load
        If UCase(WSREC.Setup240) = "Y" Then
            lblSign0.Visible = True
            picNurseSign.Visible = True
            lblDoctorSign.Visible = True
            picDoctorSign.Visible = True

            If LusrR.Bu = "06" Then
                btnEraseDoc.Visible = True
            Else
                btnEraseNur.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tag is cleared along with the image, because LtcDRGDisplay stores the signature value there.
    ''' The image is disposed to free its GDI resources, and the reference is then set to Nothing so
    ''' the PictureBox never paints a disposed bitmap.
    ''' </summary>
    Private Sub btnEraseDoc_Click(sender As Object, e As EventArgs) Handles btnEraseDoc.Click
        picDoctorSign.Tag = Nothing
        If Not picDoctorSign.Image Is Nothing Then picDoctorSign.Image.Dispose()
        picDoctorSign.Image = Nothing
    End Sub
    ''' <summary>
    ''' Nurse counterpart of btnEraseDoc_Click, with the same order of clearing Tag, disposing and
    ''' setting Nothing.
    ''' </summary>
    Private Sub btnEraseNur_Click(sender As Object, e As EventArgs) Handles btnEraseNur.Click
        picNurseSign.Tag = Nothing
        If Not picNurseSign.Image Is Nothing Then picNurseSign.Image.Dispose()
        picNurseSign.Image = Nothing
    End Sub

#Region " ILtcDrgFuns "

    Public Property ADKey As Structures.ADRGKey Implements ILtcDrgFuns.ADKey

    ''' <summary>
    ''' Exposes the designer's tabPatient through the interface without adding a public member to
    ''' the control.
    ''' </summary>
    Private ReadOnly Property ILtcDrgFuns_tabPatient As DevComponents.DotNetBar.TabControl Implements ILtcDrgFuns.tabPatient
        Get
            Return tabPatient
        End Get
    End Property

    ''' <summary>
    ''' An empty LDRGCode leaves both text boxes unchanged. Otherwise the name is looked up for that
    ''' code as of StartYmd.
    ''' </summary>
    Public Sub SetCode(LDRGCode As String, StartYmd As String) Implements ILtcDrgFuns.SetCode
        If LDRGCode <> "" Then
            txtyscode.Text = LDRGCode
            txtysmyung.Text = modLtcDRG.ysMyungSeek(LDRGCode, StartYmd)
        End If
    End Sub

    Public Sub CheckToOptA5_1() Implements ILtcDrgFuns.CheckToOptA5_1
        optA5_1.Checked = True
    End Sub

    ''' <summary>
    ''' SendKeys queues a Tab after the focus change, so focus ends on the control after pnlA5 in
    ''' tab order rather than on the panel itself.
    ''' </summary>
    Public Sub FocusToPanelA5() Implements ILtcDrgFuns.FocusToPanelA5
        pnlA5.Focus()
        SendKeys.Send("{tab}")
    End Sub

    ''' <summary>
    ''' Each section follows the same pattern: ControlsClear empties the panel, then the listed
    ''' "_0"/default options are checked so every question has an answer. With Repeat=True the
    ''' signature labels, pictures, their Tags and txtNurse.Tag survive, while the doctor and nurse
    ''' names are still cleared.
    ''' </summary>
    Public Sub LtcDRGClear(Optional Repeat As Boolean = False) Implements ILtcDrgFuns.LtcDRGClear
        Call ControlsClear(pnlMain_A)
        Call CheckBoxChecked({optA5_2, optA7_7, optA8_6, optA10a_0, optA10b_0, optA10c_0, optA10d_0, optA14b_0, optA14c_0, optA14d_0, optA14e_0, optA14f_0, optA14g_0}, True)

        Call ControlsClear(pnlMain_BC)
        Call CheckBoxChecked({optB1_0, optB2_0}, True)

        Call CheckBoxChecked({optC1_0, optC2_0, optC3_0, optC4_0, optC6a_0, optC7a_0, optC7c_0}, True)
        With sprC5.Sheets(0)
            ' Clears data from column 1 to the last column in every row and leaves column 0 as it
            ' is. Columns 1 to 4 are the ones LtcDRGDisplay writes for C5.
            Call .ClearRange(0, 1, .RowCount, .ColumnCount - 1, True)
            Call .SetActiveCell(0, 1)
        End With

        Call ControlsClear(pnlMain_DE)
        Call CheckBoxChecked({optD11_0}, True)
        With AssessmentSpread.Sheets(0)
            ' Same clearing for the activity sheet, whose columns 1 to 6 receive the
            ' ActivityScores choices.
            Call .ClearRange(0, 1, .RowCount, .ColumnCount - 1, True)
            Call .SetActiveCell(0, 1)
        End With
        Call CheckBoxChecked({optE1_0, optE2_0, SectionE3CheckH, optE4_0}, True)

        Call ControlsClear(pnlMain_FG)
        Call CheckBoxChecked({Section1CheckAb, optF1a1a_0, optF1a2a_0, CheckF2H}, True)
        Call CheckBoxChecked({optG1a2_0, Group1CheckG, optG2a_0, optG2c_0, optG3a_0, optG3b_0, optG4_0}, True)

        Call ControlsClear(pnlMain_HI)
        Call CheckBoxChecked({optH1_0, optH21a_0, optH22_0, optH23a_0, optH3a_0, optH3b_0, optH4a_0, optH4b_0}, True)
        Call CheckBoxChecked({optI2a_0, optI3_0, chkI4_e, chkI5_g}, True)
        ' Clears the ulcer count grid, whose rows 0 and 1 are refilled from the two ulcer count
        ' arrays.
        With sprI1.Sheets(0)
            Call .ClearRange(0, 1, .RowCount, .ColumnCount - 1, True)
            Call .SetActiveCell(0, 1)
        End With

        Call ControlsClear(pnlMain_JK)
        Call CheckBoxChecked({optJ1_0, optJ2_0, optJ3_0, optJ4_0}, True)
        Call CheckBoxChecked({optK1j1_0, optK1j2_0, chkK1_l}, True)
        txtK2.Text = Nothing

        txtyscode.Text = ""
        txtysmyung.Text = ""
        txtDoctor.Text = ""
        txtNurse.Text = ""
        txtChamgo.Text = ""
        If Repeat = False Then
            lblSign0.Text = Nothing
            picNurseSign.Image = Nothing
            picNurseSign.Tag = Nothing
            lblDoctorSign.Text = Nothing
            picDoctorSign.Image = Nothing
            picDoctorSign.Tag = Nothing
            txtNurse.Tag = Nothing
        End If
        ' frmLtcDRG can be Nothing, so the begin date (reset to now) and the change flag are
        ' touched only when the form exists.
        If frmLtcDRG IsNot Nothing Then
            frmLtcDRG.dtiBeginYmd.Value = Date.Now
            frmLtcDRG.chkChange.Checked = False
        End If
        userInfo.Visible = False
        ' Certificate state on LusrR is reset so that a new record starts without an earlier
        ' password or confirmation.
        LusrR.certPass = ""
        LusrR.certYes = False
        LusrR.certSave = False
        tabPatient.SelectedTabIndex = 0
        ' Every detail button goes back to the same DarkGoldenrod colour, whatever colour it had
        ' before.
        For Each btn As DevComponents.DotNetBar.ButtonX In New DevComponents.DotNetBar.ButtonX() {btnA9, btnC6b, btnC7b, btnC7d, btnE3_g, btnF1a1b_1, btnF1a1b_2, btnF1a2a, btnG1a_1, btnG2b, btnG3a, btnG3b, btnH21b, btnH23b, btnH3a, BtnJ1, BtnJ2, BtnJ3, BtnJ4, btnK1_a, btnK1e_1, btnK1e_2}
            btn.BackColor = Color.DarkGoldenrod
        Next
        ' EMRSignAuto is dropped only when login signing is off. Otherwise it is kept across
        ' clears.
        If WSREC.LtcEMRLoginSign = False Then EMRSignAuto = Nothing

    End Sub

    ''' <summary>
    ''' Always returns True. nRepeat marks a re-display that keeps the form's signatures and skips
    ''' the end flag, and CompareLoad suppresses every write to frmLtcDRG.
    ''' </summary>
    Public Function LtcDRGDisplay(ldlR As emrLtcDrgListRecord, Optional nRepeat As Boolean = False, Optional CompareLoad As Boolean = False) As Boolean Implements ILtcDrgFuns.LtcDRGDisplay
        Dim i As Integer
        ' Records saved under a version other than "090" are remapped before any control is set,
        ' and only when repeating. LtcGradeApplicationCode is forced to 1, and the disease flag at
        ' 23 moves to 28 and the health-problem flag at 5 moves to 7, so the old slots stay unchecked.
        If nRepeat And Trim(ldlR.Version) <> "090" Then
            ldlR.LtcGradeApplicationCode = 1
            If ldlR.DiseaseFlags(23) = 1 Then
                ldlR.DiseaseFlags(28) = 1
                ldlR.DiseaseFlags(23) = 0
            End If
            If ldlR.HealthProblemFlags(5) = 1 Then
                ldlR.HealthProblemFlags(7) = 1
                ldlR.HealthProblemFlags(5) = 0
            End If
        End If
        ' Beginymd is read with Val and formatted with hyphens, so the digits 12345678 become
        ' "1234-56-78" before being assigned to the date input.
        If CompareLoad = False AndAlso Trim(ldlR.Change) = "1" Then
            If frmLtcDRG IsNot Nothing Then
                frmLtcDRG.chkChange.Checked = True
                frmLtcDRG.dtiBeginYmd.Value = Format(Val(ldlR.Beginymd), "0000-00-00")
            End If
        End If
        txtDoctor.Text = ldlR.doctorName
        txtNurse.Text = ldlR.Tester
        ' Val turns text without leading digits into 0, so a blank Gubun checks optA5(0). Items
        ' A7, A8 and A10 to A14 are filled only when Gubun is "1".
        optA5(CInt(Val(ldlR.Gubun))).Checked = True
        If Trim(ldlR.Gubun) = "1" Then
            optA7(CInt(Val(ldlR.Stay))).Checked = True
            optA8(CInt(Val(ldlR.EducationLevelCode))).Checked = True
        End If
        txtA9H.Text = ldlR.BPHigh
        txtA9L.Text = ldlR.BPLow

        If Trim(ldlR.Gubun) = "1" Then '신환자구분에 체크된경우 A10~
            ' The flag values themselves are used as indexes into each option array, so each
            ' stored flag must be a valid index for its array.
            optA10a(ldlR.HealthHabitFlags(1)).Checked = True
            optA10b(ldlR.HealthHabitFlags(2)).Checked = True
            optA10c(ldlR.HealthHabitFlags(3)).Checked = True
            optA10d(ldlR.HealthHabitFlags(4)).Checked = True

            optA11(ldlR.LtcGradeApplicationCode).Checked = True
            ' A12 is filled only for application code 5, and its service check boxes run over
            ' slots 1 to 8.
            If Trim(ldlR.LtcGradeApplicationCode) = "5" Then
                optA12a(ldlR.LtcGradeCode).Checked = True
                For i = 1 To 8
                    If ldlR.LtcServiceFlags(i) = 1 Then A12bCheckGroup(i).Checked = True
                Next
            End If

            ' Only application codes 2 and 4 with intent code 1 check A13. Any other combination
            ' leaves it at its default.
            Select Case Trim(ldlR.LtcGradeApplicationCode)
                Case "2", "4"
                    If ldlR.LtcServiceIntentCode = 1 Then optA13_1.Checked = True
            End Select
            If ldlR.SocialScreeningFlags(1) = 1 Then chkA14_a.Checked = True
            ' The two conditions are exact opposites, so either A14a is checked or A14b to A14g
            ' are filled from flags 2 to 7, never both.
            If ldlR.SocialScreeningFlags(1) <> 1 Then
                optA14b(ldlR.SocialScreeningFlags(2)).Checked = True
                optA14c(ldlR.SocialScreeningFlags(3)).Checked = True
                optA14d(ldlR.SocialScreeningFlags(4)).Checked = True
                optA14e(ldlR.SocialScreeningFlags(5)).Checked = True
                optA14f(ldlR.SocialScreeningFlags(6)).Checked = True
                optA14g(ldlR.SocialScreeningFlags(7)).Checked = True
            End If

        End If

        If ldlR.ComaCode = 1 Then optB1_1.Checked = True
        ' Only ComaCode 0 fills B2 and the whole C section. ComaCode 1 checks B1 only, and any
        ' other value leaves B and C at their defaults.
        If ldlR.ComaCode = 0 Then
            optB2(CInt(Val(ldlR.DeliriumCode))).Checked = True

            optC1(CInt(Val(ldlR.ShortTermMemoryCode))).Checked = True
            optC2(CInt(Val(ldlR.DecisionMakingCode))).Checked = True
            optC3(CInt(Val(ldlR.MakeUnderstoodCode))).Checked = True
            optC4(CInt(Val(ldlR.VerbalExpressionCode))).Checked = True

            ' Row i-1 holds symptom i, since element 0 is skipped. Frequencies 1, 2 and 3 go to
            ' columns 2, 3 and 4, and any other value goes to column 1. For example,
            ' BehaviorSymptomFrequencies(3)=2 sets Cells(2,3).
            With sprC5.Sheets(0)
                For i = 1 To UBound(ldlR.BehaviorSymptomFrequencies)
                    Select Case ldlR.BehaviorSymptomFrequencies(i)
                        Case 1
                            .Cells(i - 1, 2).Value = True
                        Case 2
                            .Cells(i - 1, 3).Value = True
                        Case 3
                            .Cells(i - 1, 4).Value = True
                        Case Else
                            .Cells(i - 1, 1).Value = True
                    End Select
                Next
            End With
            ' The test date and score fields below are filled only when the matching tested code
            ' is 1, and otherwise keep their cleared values.
            optC6a(CInt(Val(ldlR.KmmseTestedCode))).Checked = True
            ' KmmseTestedCode is compared as the string "1", whereas the other codes in this section are
            ' compared as numbers.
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

        ' Scores 1 to 4 go to columns 2 to 5, score 8 goes to column 6, and any other score,
        ' including 0, goes to column 1. For example, ActivityScores(2)=8 sets Cells(1,6).
        With AssessmentSpread.Sheets(0)
            For i = 1 To UBound(ldlR.ActivityScores)
                Select Case ldlR.ActivityScores(i)
                    Case 1
                        .Cells(i - 1, 2).Value = True
                    Case 2
                        .Cells(i - 1, 3).Value = True
                    Case 3
                        .Cells(i - 1, 4).Value = True
                    Case 4
                        .Cells(i - 1, 5).Value = True
                    Case 8
                        .Cells(i - 1, 6).Value = True
                    Case Else
                        .Cells(i - 1, 1).Value = True
                End Select
            Next
        End With
        optD11(ldlR.ActivityCode).Checked = True
        optE1(ldlR.BowelContinenceCode).Checked = True
        optE2(ldlR.BladderContinenceCode).Checked = True

        ' Aids 1 to 8 map one-to-one to E3CheckGroup. The catheter date is read only when aid 7 is
        ' set.
        For i = 1 To 8
            If ldlR.ContinenceAidFlags(i) = 1 Then E3CheckGroup(i).Checked = True
        Next
        If ldlR.ContinenceAidFlags(7) = 1 Then SectionE3DateInput1.Text = Set_Date(ldlR.CatheterInsertDate)

        optE4(ldlR.VoidingDiaryCode090).Checked = True

        ' The loop reaches slot 28, so the remap at the top of this method (23 to 28) stays
        ' visible.
        For i = 1 To 28
            If ldlR.DiseaseFlags(i) = 1 Then F1CheckGroup(i).Checked = True
        Next
        ' Glucose and HbA1c details are shown only when disease 1 is set, and each value only when
        ' its own test code is 1.
        If ldlR.DiseaseFlags(1) = 1 Then
            optF1a1a(CInt(Val(ldlR.GlucoseTestCode))).Checked = True
            If ldlR.GlucoseTestCode = 1 Then
                txtF1a1b_1.Text = ldlR.FastingGlucose
                txtF1a1b_2.Text = ldlR.PostprandialGlucose
            End If
            optF1a2a(CInt(Val(ldlR.HbA1cTestCode))).Checked = True
            If ldlR.HbA1cTestCode = 1 Then
                txtF1a2b_1.Text = ldlR.HbA1cValue
                SectionF1DateInput2.Text = Set_Date(ldlR.HbA1cTestDate)
            End If
        End If

        For i = 1 To 8
            If ldlR.NutritionDisorderFlags(i) = 1 Then F2CheckGroup(i).Checked = True
        Next

        ' The loop covers slots 1 to 7, which includes slot 7 written by the remap of health
        ' problem 5.
        For i = 1 To 7
            If ldlR.HealthProblemFlags(i) = 1 Then G1CheckGroup(i).Checked = True
        Next
        ' Temperature and fever work-up are read only when health problem 1 is set.
        If ldlR.HealthProblemFlags(1) = 1 Then
            txtG1a_1.Text = ldlR.BodyTemperature
            optG1a2(ldlR.FeverWorkupCode).Checked = True
        End If
        optG2a(ldlR.PainFrequencyCode).Checked = True
        ' Pain scales and relief are filled only for frequency codes 1 and 2. Other codes leave
        ' them blank.
        Select Case ldlR.PainFrequencyCode
            Case 1, 2
                txtG2b_1.Text = ldlR.VasCode
                txtG2b_2.Text = ldlR.NrsCode
                txtG2b_3.Text = ldlR.FpsCode
                optG2c(ldlR.PainReliefCode).Checked = True
        End Select
        optG3a(ldlR.FallPast30DaysCode).Checked = True
        optG3b(ldlR.Fall31To180DaysCode).Checked = True
        optG4(ldlR.TerminalIllnessCode).Checked = True

        optH1(ldlR.SwallowingDifficultyCode).Checked = True
        optH21a(ldlR.WeightMeasuredCode).Checked = True

        ' Weight and height values and their dates are loaded only when the matching measured code
        ' is 1.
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
        optH3b(ldlR.TubeFeedingCode).Checked = True
        ' H4 is filled when either nutrition code (H3a parenteral, H3b tube feeding) is 1.
        If ldlR.ParenteralNutritionCode = 1 Or ldlR.TubeFeedingCode = 1 Then
            optH4a(CInt(Val(ldlR.CalorieIntakeCode))).Checked = True
            optH4b(CInt(Val(ldlR.FluidIntakeCode))).Checked = True
        End If

        For i = 0 To 1
            With sprI1.Sheets(0)
                ' Row 0 comes from PressureUlcerCounts and row 1 from VascularUlcerCounts. Elements 1 to 4 fill
                ' columns 1 to 4 and element 0 is never read, so both arrays need at least five
                ' elements.
                .Cells(i, 1).Value = {ldlR.PressureUlcerCounts, ldlR.VascularUlcerCounts}(i)(1)
                .Cells(i, 2).Value = {ldlR.PressureUlcerCounts, ldlR.VascularUlcerCounts}(i)(2)
                .Cells(i, 3).Value = {ldlR.PressureUlcerCounts, ldlR.VascularUlcerCounts}(i)(3)
                .Cells(i, 4).Value = {ldlR.PressureUlcerCounts, ldlR.VascularUlcerCounts}(i)(4)
            End With
        Next
        optI2a(ldlR.NewPressureUlcerCode).Checked = True
        ' The new-ulcer date is set only when the new-ulcer code is 1.
        If ldlR.NewPressureUlcerCode = 1 Then dtiI2b.Text = Set_Date(ldlR.NewPressureUlcerDate)

        optI3(ldlR.PressureUlcerHistoryCode).Checked = True

        ' I4 uses slots 1 to 5 and I5 uses slots 1 to 7, each slot mapped to the group item with
        ' the same index.
        For i = 1 To 5
            If ldlR.OtherSkinProblemFlags(i) = 1 Then I4CheckGroup(i).Checked = True
        Next
        For i = 1 To 7
            If ldlR.SkinTreatmentFlags(i) = 1 Then I5CheckGroup(i).Checked = True
        Next
        If ldlR.SkinTreatmentFlags(4) = 1 Then
            ' IIf returns Object, and assigning it to Checked converts it back to Boolean.
            ' Dressing sites are read only when treatment 4 or 5 is set.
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

        ' Oxygen values depend on treatment 5 and the ventilator options on treatment 10.
        For i = 1 To 12
            If ldlR.SpecialTreatmentFlags(i) = 1 Then K1CheckGroup(i).Checked = True
        Next
        If ldlR.SpecialTreatmentFlags(5) = 1 Then
            txtK1e_1.Text = ldlR.OxygenSaturation
            txtK1e_2.Text = ldlR.OxygenDays
        End If
        If ldlR.SpecialTreatmentFlags(10) = 1 Then
            optK1j1(ldlR.VentilatorPersonalCode090).Checked = True
            optK1j2(ldlR.VentilatorHospitalCode090).Checked = True
        End If
        txtK2.Text = ldlR.RehabTherapyDays
        ' The end flag is set only on a first, non-compare display with Etc6 "1". The final
        ' Nothing test keeps the next line from touching a missing form.
        If CompareLoad = False AndAlso nRepeat = False _
            And Trim(ldlR.Etc6) = "1" _
            And frmLtcDRG IsNot Nothing Then
            frmLtcDRG.chkEnd.Checked = True

        End If
        txtChamgo.Text = ldlR.Etc8

        ' When nRepeat is True the signatures are left untouched, matching
        ' LtcDRGClear(Repeat:=True), which also keeps them.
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

        ' The ADL total is computed only from activity scores 5, 6, 8 and 10, so changing those
        ' indexes changes txtADL.
        txtADL.Text = newADLGaesan({ldlR.ActivityScores(5), ldlR.ActivityScores(6), ldlR.ActivityScores(8), ldlR.ActivityScores(10)})
        Return True

    End Function

#End Region


End Class
End Namespace
