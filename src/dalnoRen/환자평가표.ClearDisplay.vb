' Resets and fills a patient assessment form. LtcDRGClear puts every option group, text box, date
' picker, grid and check-box group back to a default choice. LtcDRGDisplay copies one record's
' fields into the same controls. Many items in LtcDRGDisplay are written only when another code
' has a certain value, and grid cells are only ever set to True. Values from an earlier record
' therefore stay on screen unless LtcDRGClear runs first. The constructor and LtcDRGDisplay both
' test the Setup240 setting, so the signature controls are shown and filled only when it is "Y".
Imports cspModCommon

Namespace dalnoRen
Partial Public Class 환자평가표
    Inherits UserControl
    Implements ILtcDrgFuns

    ''' <summary>
    ''' Focus target for FocusToPanelA5. The Tab keystroke sent after it moves focus on from the
    ''' panel in tab order.
    ''' </summary>
    Public WithEvents pnlA5 As DevComponents.DotNetBar.Controls.GroupPanel

    ''' <summary>
    ''' When SetFocusColor is True (the default), RadioButtonFocusEvent is applied to the whole
    ''' control tree.
    ''' </summary>
    Public Sub New(Optional ByVal SetFocusColor As Boolean = True)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        If UCase(modCommon.WSREC.Setup240) = "Y" Then
            lblSign0.Visible = True
            picSign0.Visible = True
        End If

        ' LtcDRGClear resets the tab index to 0 as well, so the form always opens on the first
        ' tab.
        tabPatient.SelectedTabIndex = 0

        If SetFocusColor Then RadioButtonFocusEvent(Me)
    End Sub

    ''' <summary>
    ''' Plain pass-through to the _ADKey field, with no checks on the assigned key.
    ''' </summary>
    Public Property ADKey As Structures.ADRGKey Implements ILtcDrgFuns.ADKey
        Get
            Return _ADKey
        End Get
        Set(value As Structures.ADRGKey)
            _ADKey = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes tabPatient only through the interface, so callers holding the class type cannot see
    ''' it under this name.
    ''' </summary>
    Private ReadOnly Property ILtcDrgFuns_tabPatient As DevComponents.DotNetBar.TabControl Implements ILtcDrgFuns.tabPatient
        Get
            Return tabPatient
        End Get
    End Property

    Public Sub CheckToOptA5_1() Implements ILtcDrgFuns.CheckToOptA5_1
        optA5_1.Checked = True
    End Sub

    Public Sub FocusToPanelA5() Implements ILtcDrgFuns.FocusToPanelA5
        pnlA5.Focus()
        ' SendKeys sends to the active window, so this works only while the form has focus.
        SendKeys.Send("{tab}")
    End Sub

    Public Sub SetCode(LDRGCode As String, StartYmd As String) Implements ILtcDrgFuns.SetCode
        Me.lblYsCode.Text = LDRGCode
        ' The name label comes from ysMyungSeek, which is given both the code and the start date.
        Me.lblYsMyung.Text = ysMyungSeek(LDRGCode, StartYmd)
    End Sub

    ''' <summary>
    ''' With Repeat True, every entry field is still cleared, but the tester tag, the signature
    ''' picture, the begin date and the change box are kept.
    ''' </summary>
    Public Sub LtcDRGClear(Optional Repeat As Boolean = False) Implements ILtcDrgFuns.LtcDRGClear
        optA5_2.Checked = True
        '1)----------------------------------------
        optA7_7.Checked = True

        optA8_6.Checked = True
        txtA9H.Text = ""
        txtA9L.Text = ""

        '6)-------------
        optB1_0.Checked = True
        optB2_0.Checked = True

        '11)-------------
        optC1_0.Checked = True
        optC2_0.Checked = True
        optC3_0.Checked = True '동의존
        optC4_0.Checked = True '동의존
        With sprC5.Sheets(0)
            ' ClearRange starts at column 1 and spans ColumnCount - 1 columns with dataOnly True.
            ' Column 0 is left untouched, and only cell values are cleared, not formatting.
            .ClearRange(0, 1, .RowCount, .ColumnCount - 1, True)
            .SetActiveCell(0, 1)
        End With
        optC6a_0.Checked = True
        txtC6b_1.Text = ""
        ' A date literal with only a time is DateTime's default value, which is used here as "no
        ' date".
        dtiC6b_2.Value = # 12:00:00 AM #

        '14)-------------
        lblADL.Text = ""
        With sprD.Sheets(0)
            .ClearRange(0, 1, .RowCount, .ColumnCount - 1, True)
            .SetActiveCell(0, 1)
        End With
        optD11_0.Checked = True
        optD12a_0.Checked = True
        optD12b_0.Checked = True
        optD12c_0.Checked = True

        '16)-------------
        optE1_0.Checked = True
        optE2_0.Checked = True

        '17)---------------
        For i As Integer = 0 To 7
            If i = 7 Then
                GetCheckBoxesByGroup("E3")(i).Checked = True
            Else
                GetCheckBoxesByGroup("E3")(i).Checked = False
            End If
        Next

        '19)
        For i As Integer = 0 To 22
            If i = 22 Then
                GetCheckBoxesByGroup("F1")(i).Checked = True
            Else
                GetCheckBoxesByGroup("F1")(i).Checked = False
            End If
        Next
        optF1a1a_0.Checked = True
        txtF1a1b_1.Text = ""
        txtF1a1b_2.Text = ""
        optF1a2a_0.Checked = True
        txtF1a2b_1.Text = ""
        dtiF1a2b_2.Value = # 12:00:00 AM #

        '21)
        For i As Integer = 0 To 7
            If i = 7 Then
                GetCheckBoxesByGroup("F2")(i).Checked = True
            Else
                GetCheckBoxesByGroup("F2")(i).Checked = False
            End If
        Next

        '22)
        For i As Integer = 0 To 4
            If i = 4 Then
                GetCheckBoxesByGroup("G1")(i).Checked = True
            Else
                GetCheckBoxesByGroup("G1")(i).Checked = False
            End If
        Next
        With sprG2.Sheets(0)
            .ClearRange(0, 1, .RowCount, .ColumnCount - 1, True)
            .SetActiveCell(0, 1)
        End With
        optG3a_0.Checked = True
        optG3b_0.Checked = True
        optG4_0.Checked = True

        '24)
        optH1_0.Checked = True
        optH21a_0.Checked = True
        txtH21b_1.Text = ""
        dtiH21b_2.Value = # 12:00:00 AM #
        optH22_0.Checked = True
        optH3a_0.Checked = True
        optH3b_0.Checked = True
        optH4a_0.Checked = True
        optH4b_0.Checked = True

        '26)-----------------
        With Item1Spread.Sheets(0)
            .ClearRange(0, 1, .RowCount, .ColumnCount - 1, True)
            .SetActiveCell(0, 1)
        End With
        optI2a_0.Checked = True
        Item2bDateTime.Value = # 12:00:00 AM #
        optI3_0.Checked = True
        For i As Integer = 0 To 4
            If i = 4 Then
                GetCheckBoxesByGroup("I4")(i).Checked = True
            Else
                GetCheckBoxesByGroup("I4")(i).Checked = False
            End If
        Next
        Item4bCheck1.Checked = False
        Item4bCheck2.Checked = False
        For i As Integer = 0 To 6
            If i = 6 Then
                GetCheckBoxesByGroup("I5")(i).Checked = True
            Else
                GetCheckBoxesByGroup("I5")(i).Checked = False
            End If
        Next
        Item5dCheck1.Checked = False
        chkI5d_2.Checked = False
        chkI5e_1.Checked = False
        chkI5e_2.Checked = False

        '------28)
        optJ1_0.Checked = True

        '------29)
        For i As Integer = 0 To 11
            If i = 11 Then
                GetCheckBoxesByGroup("K1")(i).Checked = True
            Else
                GetCheckBoxesByGroup("K1")(i).Checked = False
            End If
        Next
        txtK2.Text = ""

        lblYsCode.Text = ""
        lblYsMyung.Text = ""

        txtTester.Text = ""
        txtChamgo.Text = ""

        ' Signature and header state are reset only on a full clear, not on a repeat.
        If Not Repeat Then
            txtTester.Tag = Nothing
            picSign0.Tag = Nothing

            '되돌리기버튼클릭하면 작성일자를 금일로 변경
            frmLtcDRG.dtiBeginYmd.Value = DateTime.Now
            frmLtcDRG.chkChange.Checked = False
            With picSign0
                .Image = Nothing
                .Refresh()
            End With
        End If

        ' Certificate state is reset on every clear, whether or not Repeat is set.
        LusrR.certPass = ""
        LusrR.certYes = False
        LusrR.certSave = False '저장버튼누를때로 바뀜

        tabPatient.SelectedTabIndex = 0

        ' The automatic EMR signature is dropped unless the login-sign setting is on.
        If Not modCommon.WSREC.LtcEMRLoginSign Then
            EMRSignAuto = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when Etc6 trimmed is "1". nRepeat remaps version "090" flags and skips the
    ''' signature load. CompareLoad skips copying the change flag and begin date.
    ''' </summary>
    Public Function LtcDRGDisplay(ldlR As Structures.emrLtcDrgListRecord, Optional nRepeat As Boolean = False, Optional CompareLoad As Boolean = False) As Boolean Implements ILtcDrgFuns.LtcDRGDisplay
        Dim rtn As Boolean
        Dim col As Integer

        ' Element 0 of arrInt is skipped, and element n sets box n-1. The loop stops when boxes
        ' run out. For example, {x, 1, 0, 1} checks box 0, clears box 1 and checks box 2. Boxes
        ' beyond the array's length keep their current state.
        Dim ChkDisplay = Sub(ChkBox As CheckBox(), arrInt As Integer())
                             Dim n As Integer = 0
                             For Each v As Integer In arrInt
                                 If n > 0 Then
                                     If n - 1 > UBound(ChkBox) Then Exit For
                                     ChkBox(n - 1).Checked = IIf(v = 1, True, False)
                                 End If
                                 n += 1
                             Next
                         End Sub

        Dim jj As Integer

        ' Because ChkDisplay shifts by one, DiseaseFlags(23) lands on F1 box 22. That is the box
        ' LtcDRGClear checks by default. The value in element 28 is moved there.
        If nRepeat And Trim(ldlR.Version) = "090" Then
            ldlR.DiseaseFlags(23) = 0 '재활치료 받고 있지 않음 1 (으)로 바로 체크되는 것을 방지
            ldlR.DiseaseFlags(24) = 0 '재활치료 받고 있지 않음 2
            ldlR.DiseaseFlags(25) = 0 '재활치료 받고 있지 않음 3
            ldlR.DiseaseFlags(26) = 0 '재활치료 받고 있지 않음 4
            ldlR.DiseaseFlags(27) = 0 '재활치료 받고 있지 않음 5
            If ldlR.DiseaseFlags(28) = 1 Then ldlR.DiseaseFlags(23) = 1 : ldlR.DiseaseFlags(28) = 0 '환자에서 '재활치료 받고 있지 않음 1' 이 체크되어있으면 '재가에서 '재활치료  않음 1' 이 체크되도록 변환

            ' HealthProblemFlags(5) becomes G1 box 4, which is G1's default box. The value in
            ' element 7 is moved into it.
            ldlR.HealthProblemFlags(5) = 0  '미사용번호로 바로 체크되는 것을 방지, 이행 추가
            If ldlR.HealthProblemFlags(7) = 1 Then ldlR.HealthProblemFlags(5) = 1 : ldlR.HealthProblemFlags(7) = 0 '환자에서 '이행 1'이 체크되어있으면 재가에서 '이행 1'이 체크되도록 변환
            ldlR.HealthProblemFlags(6) = 0  '미사용번호로 바로 체크되는 것을 방지, 재활 추가
        End If

        ' When CompareLoad is True, the form's change box and begin date are left as they are.
        If Not CompareLoad AndAlso Trim(ldlR.Change) = "1" Then '유지보수에서 자료 불러올때는 '변경체크박스가 체크잘못되어도 최초 자료와 일치시킴
            frmLtcDRG.chkChange.Checked = True
            frmLtcDRG.dtiBeginYmd.Text = Set_Date(ldlR.Beginymd)
        End If

        txtTester.Text = ldlR.Tester

        ' CInt on Gubun throws if Gubun is not numeric. The number picks the option by index.
        Opt("A5")(CInt(ldlR.Gubun)).Checked = True

        ' For any other Gubun value, A7 and A8 keep the defaults set by LtcDRGClear.
        If Trim(ldlR.Gubun) = "1" Then    '신규일때만
            Opt("A7")(ldlR.Stay).Checked = True

            Opt("A8")(ldlR.EducationLevelCode).Checked = True
        End If

        txtA9H.Text = ldlR.BPHigh
        txtA9L.Text = ldlR.BPLow

        Opt("B1")(ldlR.ComaCode).Checked = True '의식명료여부
        ' B2 through C6 are read only when ComaCode is 0. For other codes those items keep their
        ' cleared defaults.
        If ldlR.ComaCode = 0 Then
            Opt("B2")(ldlR.DeliriumCode).Checked = True
            Opt("C1")(ldlR.ShortTermMemoryCode).Checked = True
            Opt("C2")(ldlR.DecisionMakingCode).Checked = True
            Opt("C3")(ldlR.MakeUnderstoodCode).Checked = True
            Opt("C4")(ldlR.VerbalExpressionCode).Checked = True
            ' BehaviorSymptomFrequencies is 1-based and element jj goes to row jj-1. Values 1-3 map to columns
            ' 2-4, and anything else maps to column 1. For example, BehaviorSymptomFrequencies(3) = 2 checks
            ' row 2, column 3.
            For jj = 1 To UBound(ldlR.BehaviorSymptomFrequencies)
                Select Case ldlR.BehaviorSymptomFrequencies(jj)
                    Case 1 : col = 2
                    Case 2 : col = 3
                    Case 3 : col = 4
                    Case Else : col = 1
                End Select
                sprC5.Sheets(0).Cells(jj - 1, col).Value = True
            Next
            Opt("C6a")(ldlR.KmmseTestedCode).Checked = True
            ' Score and date are written only for KmmseTestedCode 1. Otherwise the cleared text
            ' and default date stay.
            If ldlR.KmmseTestedCode = 1 Then
                txtC6b_1.Text = ldlR.KmmseScore
                dtiC6b_2.Text = Set_Date(ldlR.KmmseTestDate)
            End If
        End If

        '청결상태
        For kk As Integer = 1 To UBound(ldlR.ActivityScores)
            Select Case ldlR.ActivityScores(kk)
                Case 1 : col = 2 '세수
                Case 2 : col = 3 '양치
                Case 3 : col = 4 '빗질
                Case 4 : col = 5 '목욕
                Case 8 : col = 6 '생리대관리
                Case Else : col = 1
            End Select
            sprD.Sheets(0).Cells(kk - 1, col).Value = True
        Next
        Opt("D11")(ldlR.ActivityCode).Checked = True
        Opt("D12a")(ldlR.AdlImprovableCode).Checked = True
        Opt("D12b")(ldlR.AdlSlowButAbleCode).Checked = True
        Opt("D12c")(ldlR.AdlAmPmVariesCode).Checked = True

        Opt("E1")(ldlR.BowelContinenceCode).Checked = True '인지 능력
        Opt("E2")(ldlR.BladderContinenceCode).Checked = True '말하기
        ChkDisplay(GetCheckBoxesByGroup("E3"), ldlR.ContinenceAidFlags)
        ChkDisplay(GetCheckBoxesByGroup("F1"), ldlR.DiseaseFlags)
        'F1-a1
        If ldlR.DiseaseFlags(1) = 1 Then
            Opt("F1a1a")(ldlR.GlucoseTestCode).Checked = True
            ' Glucose values are shown only for GlucoseTestCode 1, and HbA1c values only for
            ' HbA1cTestCode 1.
            If ldlR.GlucoseTestCode = 1 Then
                txtF1a1b_1.Text = ldlR.FastingGlucose
                txtF1a1b_2.Text = ldlR.PostprandialGlucose
            End If
            Opt("F1a2a")(ldlR.HbA1cTestCode).Checked = True
            If ldlR.HbA1cTestCode = 1 Then
                txtF1a2b_1.Text = ldlR.HbA1cValue
                dtiF1a2b_2.Text = Set_Date(ldlR.HbA1cTestDate)
            End If
        End If
        ChkDisplay(GetCheckBoxesByGroup("F2"), ldlR.NutritionDisorderFlags)
        ChkDisplay(GetCheckBoxesByGroup("G1"), ldlR.HealthProblemFlags)
        ' Scores 1 and 2 map to columns 2 and 3, and any other value maps to column 1. For
        ' example, PainScores(1) = 2 checks row 0, column 3.
        For kk As Integer = 1 To UBound(ldlR.PainScores)
            Select Case ldlR.PainScores(kk)
                Case 1 : col = 2
                Case 2 : col = 3
                Case Else : col = 1
            End Select
            sprG2.Sheets(0).Cells(kk - 1, col).Value = True
        Next
        Opt("G3a")(ldlR.FallPast30DaysCode).Checked = True
        Opt("G3b")(ldlR.Fall31To180DaysCode).Checked = True
        Opt("G4")(ldlR.TerminalIllnessCode).Checked = True
        Opt("H1")(ldlR.SwallowingDifficultyCode).Checked = True
        Opt("H21a")(ldlR.WeightMeasuredCode).Checked = True
        ' The weight and its date are read only when WeightMeasuredCode is 1.
        If ldlR.WeightMeasuredCode = 1 Then
            txtH21b_1.Text = ldlR.BodyWeight
            dtiH21b_2.Text = Set_Date(ldlR.WeightMeasureDate)
        End If
        Opt("H22")(ldlR.WeightLossCode).Checked = True
        Opt("H3a")(ldlR.ParenteralNutritionCode).Checked = True
        Opt("H3b")(ldlR.TubeFeedingCode).Checked = True
        ' H4a and H4b are filled when either feeding code is 1. Otherwise they keep their
        ' cleared defaults.
        If ldlR.ParenteralNutritionCode = 1 Or ldlR.TubeFeedingCode = 1 Then
            Opt("H4a")(ldlR.CalorieIntakeCode).Checked = True
            Opt("H4b")(ldlR.FluidIntakeCode).Checked = True
        End If
        ' Row 0 takes PressureUlcerCounts and row 1 takes VascularUlcerCounts. Columns 1-4 take elements 1-4, and
        ' element 0 is never shown.
        For kk As Integer = 0 To 1
            ' The array pair is rebuilt on each pass. Both arrays must have at least five
            ' elements, or index 4 throws.
            Dim arrI1 As Integer()() = {ldlR.PressureUlcerCounts, ldlR.VascularUlcerCounts}
            For col = 1 To 4
                ' Cells take the count itself, not a True flag as in the other grids.
                Item1Spread.Sheets(0).Cells(kk, col).Value = arrI1(kk)(col)
            Next
        Next
        Opt("I2a")(ldlR.NewPressureUlcerCode).Checked = True
        ' The onset date is shown only for NewPressureUlcerCode 1.
        If ldlR.NewPressureUlcerCode = 1 Then
            Item2bDateTime.Text = Set_Date(ldlR.NewPressureUlcerDate)
        End If
        Opt("I3")(ldlR.PressureUlcerHistoryCode).Checked = True
        ChkDisplay(GetCheckBoxesByGroup("I4"), ldlR.OtherSkinProblemFlags)
        ' The I4b boxes are set only when other-skin-problem item 2 is checked.
        If ldlR.OtherSkinProblemFlags(2) = 1 Then
            ' When OtherSkinProblemFlags(2) is not 1, both boxes keep their current state, which
            ' is False after a clear.
            If ldlR.OpenLesionFootCode = 1 Then Item4bCheck1.Checked = True Else Item4bCheck1.Checked = False
            If ldlR.OpenLesionNonFootCode = 1 Then Item4bCheck2.Checked = True Else Item4bCheck2.Checked = False
        End If
        ChkDisplay(GetCheckBoxesByGroup("I5"), ldlR.SkinTreatmentFlags)

        ' The I5d boxes follow skin-treatment item 4, and the I5e boxes follow skin-treatment item 5.
        If ldlR.SkinTreatmentFlags(4) = 1 Then
            If ldlR.UlcerDressingFootCode = 1 Then Item5dCheck1.Checked = True Else Item5dCheck1.Checked = False
            If ldlR.UlcerDressingNonFootCode = 1 Then chkI5d_2.Checked = True Else chkI5d_2.Checked = False
        End If
        If ldlR.SkinTreatmentFlags(5) = 1 Then
            If ldlR.OtherDressingFootCode = 1 Then chkI5e_1.Checked = True Else chkI5e_1.Checked = False
            If ldlR.OtherDressingNonFootCode = 1 Then chkI5e_2.Checked = True Else chkI5e_2.Checked = False
        End If
        Opt("J1")(ldlR.InjectionFrequencyCode).Checked = True
        ChkDisplay(GetCheckBoxesByGroup("K1"), ldlR.SpecialTreatmentFlags)
        txtK2.Text = ldlR.RehabTherapyDays
        ' The return value depends only on Etc6 and does not affect how the controls are filled.
        If Trim(ldlR.Etc6) = "1" Then rtn = True Else rtn = False
        txtChamgo.Text = ldlR.Etc8
        ' The nurse signature tag is always stored under these conditions. The image and its tag
        ' are replaced only when the record holds an image.
        If UCase(modCommon.WSREC.Setup240) = "Y" And nRepeat = False Then
            txtTester.Tag = ldlR.nurSign
            If ldlR.img_inSign IsNot Nothing Then
                picSign0.Image = ldlR.img_inSign
                picSign0.Tag = ldlR.inSign
            End If
        End If

        ' Passes ActivityScores elements 5, 6, 8 and 10, which are grid rows 4, 5, 7 and 9. The
        ' label shows whatever newADLGaesan returns for them.
        lblADL.Text = newADLGaesan(New Integer() {ldlR.ActivityScores(5), ldlR.ActivityScores(6), ldlR.ActivityScores(8), ldlR.ActivityScores(10)})

        Return rtn
    End Function

End Class
End Namespace
