' Grades one long-term-care assessment record by running a fixed series of criterion blocks in
' order (의료최고도, then 의료고도, 의료중도 and 의료경도), and falls back to 선택입원군 when Record.Grade is still
' empty at the end. Check_Grade builds a CheckContext holding the form, the mapped record and the
' sheet picked by the record's Version. Every result then goes through two delegates bound to that
' context: InsertChk for each condition met, and InsertGrade for each block whose full rule holds.
' Several blocks add an extra requirement only when the Version string is at least "091". After
' grading, identifying fields and the grade are written into tagged cells of FpSpread2's first
' sheet, while chkAll toggles call ShowAll only once FormLoadChk is True.
Imports ComPublic.clsPublic

Namespace dalnoRen
Partial Public Class frmLtcDRGCheck
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The blocks are independent, so InsertGrade may be called by several blocks for one record.
    ''' sumCount, sumCheck1, sumCheck2 and sumCheck3 are shared scratch values, and each block
    ''' resets or reassigns the ones it reads before using them.
    ''' </summary>
    Friend Sub Check_Grade()

        Dim ctx As New CheckContext()
        ctx.HostForm = Me
        ' Every criterion below reads this mapped structure. The version gates read
        ' _listRecord.Version directly instead.
        ctx.Record = DrgDataMapper.GetStructure(_listRecord)
        ' The sheet is chosen by the same Version string that gates the "091" rules, so marks land
        ' on the layout that matches those rules.
        ctx.Sheet = FpSpread1.Sheets(_listRecord.Version)
        ' The callback is assigned before any InsertChk or InsertGrade call, so the context is
        ' fully set up by the time its methods first run.
        ctx.RangeMarked = AddressOf ctx.CopyRangeBelowLastRow

        ' InsertGrade takes a category name, a pair of S_/E_ labels for the block and a colour.
        ' Every placement in this method passes the same colour.
        Dim InsertGrade As New Action(Of String, String, String, Color)(AddressOf ctx.ApplyGrade)
        ' InsertChk takes a label and a colour. Red is used for a block's main conditions and its
        ' "at least N" summary row; Maroon is used for each single alternative that adds to
        ' sumCount.
        Dim InsertChk As New Action(Of String, Color)(AddressOf ctx.ApplyBoldFont)

        ' Counts the alternatives met inside the current block. Each block resets it to 0 before
        ' counting.
        Dim sumCount As Integer = 0
        Dim sumCheck1 As Boolean
        Dim sumCheck2 As Boolean
        Dim sumCheck3 As Boolean


        '★★★★ 의료최고도 검증
        If ctx.Record.ADL >= 11 Then
            InsertChk("의료최고도1_ADL점수11점이상", Color.Red)
        End If

        '혼수, 전적인도움필요
        If ctx.Record.혼수 = True Then
            ' Coma adds to the count only together with full dependence across ADL items. Coma
            ' alone leaves sumCount unchanged.
            If ctx.Record.ADL전체전적인도움이상 = True Then
                InsertChk("의료최고도1_혼수", Color.Maroon)
                sumCount = sumCount + 1
            End If
        End If

        '중심정맥영양치료
        If ctx.Record.중심정맥영양 = True Then
            InsertChk("의료최고도1_중심정맥영양", Color.Maroon)
            sumCount = sumCount + 1
        End If

        '인공호흡기적용
        If ctx.Record.인공호흡기 = True Then
            InsertChk("의료최고도1_인공호흡기", Color.Maroon)
            sumCount = sumCount + 1
        End If
        ' This summary mark is independent of ADL. A record with a ventilator but ADL 8 still gets
        ' this row marked, but is not placed as 의료최고도.
        If sumCount >= 1 Then
            InsertChk("의료최고도1_2", Color.Red)
        End If

        ' Example: ADL 12 with only 인공호흡기 gives sumCount 1, so the record is placed. ADL 10 with
        ' the same flags fails here and is picked up by 의료고도1 instead.
        If ctx.Record.ADL >= 11 AndAlso sumCount >= 1 Then
            InsertGrade("의료최고도", "S_의료최고도1", "E_의료최고도1", Color.FromArgb(230, 230, 255))
            ' In this method, this is the only place that writes Grade directly. The 선택입원군
            ' fallback at the end tests this value.
            ctx.Record.Grade = "의료최고도"
        End If

        '★★★★ 의료고도 검증
        sumCount = 0
        ' ADL ≤ 10 here and ADL ≥ 11 above never overlap, so 중심정맥영양 or 인공호흡기 qualifies under
        ' exactly one of the two blocks. Coma is not an alternative in this block.
        If ctx.Record.ADL <= 10 Then
            InsertChk("의료고도1_ADL점수10점이하", Color.Red)
        End If

        '중심정맥영양치료
        If ctx.Record.중심정맥영양 = True Then
            InsertChk("의료고도1_중심정맥영양", Color.Maroon)
            sumCount = sumCount + 1
        End If

        '인공호흡기적용
        If ctx.Record.인공호흡기 = True Then
            InsertChk("의료고도1_인공호흡기", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If sumCount >= 1 Then
            InsertChk("의료고도1_2", Color.Red)
        End If

        If ctx.Record.ADL <= 10 AndAlso sumCount >= 1 Then
            InsertGrade("의료고도", "S_의료고도1", "E_의료고도1", Color.FromArgb(230, 230, 255))
        End If

        '★★★★ 의료고도 검증
        sumCount = 0
        '발열여부
        If ctx.Record.열 = True Then
            InsertChk("의료고도2_발열여부", Color.Red)
        End If
        '발열원인검사여부
        If ctx.Record.발열원인검사 = True Then
            InsertChk("의료고도2_발열원인검사여부", Color.Red)
        End If

        '탈수, 구토, 체중감소 최소1개 해당
        If ctx.Record.탈수 = True Then
            InsertChk("의료고도2_탈수", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If ctx.Record.구토 = True Then
            InsertChk("의료고도2_구토", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If ctx.Record.체중감소 = True Then
            InsertChk("의료고도2_체중감소", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If sumCount >= 1 Then
            InsertChk("의료고도2_3", Color.Red)
        End If

        ' Fever and a fever-cause test are both required, plus at least one of 탈수, 구토 or 체중감소. The
        ' Or operators evaluate all three flags.
        sumCheck1 = ctx.Record.열 AndAlso ctx.Record.발열원인검사 AndAlso (ctx.Record.탈수 Or ctx.Record.구토 Or ctx.Record.체중감소)
        sumCheck2 = True
        ' This is a string comparison: "090" fails and "091" or "100" passes. For earlier versions
        ' sumCheck2 stays True, so only sumCheck1 decides placement.
        If _listRecord.Version >= "091" Then
            '3일이상의발열
            If ctx.Record.발열일수 >= 3 Then
                InsertChk("의료고도2_4_3일이상의발열", Color.Red)
            Else
                sumCheck2 = False
            End If
        End If
        '조건일치시 범주배치
        If sumCheck1 = True Then
            ' Placement needs both the base rule and, from "091" on, at least 3 fever days.
            ' Example: version "091" with 2 fever days leaves sumCheck2 False, and no placement
            ' follows.
            If sumCheck2 = True Then
                InsertGrade("의료고도", "S_의료고도2", "E_의료고도2", Color.FromArgb(230, 230, 255))
            End If
        End If


        '★★★★ 의료고도 검증
        sumCount = 0
        If ctx.Record.ADL >= 18 Then
            InsertChk("의료고도3_ADL점수18점이상", Color.Red)
        End If

        '뇌성마비
        If ctx.Record.뇌성마비 = True Then
            InsertChk("의료고도3_뇌성마비", Color.Maroon)
            sumCount = sumCount + 1
        End If

        '척수손상에의한마비
        If ctx.Record.척수손상에의한마비 = True Then
            InsertChk("의료고도3_척수손상에의한마비", Color.Maroon)
            sumCount = sumCount + 1
        End If

        '편마비
        If ctx.Record.편마비 = True Then
            InsertChk("의료고도3_편마비", Color.Maroon)
            sumCount = sumCount + 1
        End If

        '파킨슨병
        If ctx.Record.파킨슨병 = True Then
            InsertChk("의료고도3_파킨슨병", Color.Maroon)
            sumCount = sumCount + 1
        End If

        '후천성면역결핍증
        If ctx.Record.후천성면역결핍증 = True Then
            InsertChk("의료고도3_후천성면역결핍증", Color.Maroon)
            sumCount = sumCount + 1
        End If

        '다발성경화증
        If ctx.Record.다발성경화증 = True Then
            InsertChk("의료고도3_다발성경화증", Color.Maroon)
            sumCount = sumCount + 1
        End If

        '사지마비
        If ctx.Record.사지마비 = True Then
            InsertChk("의료고도3_사지마비", Color.Maroon)
            sumCount = sumCount + 1
        End If

        '신경성희귀난치성질환
        If ctx.Record.신경성희귀난치성질환 = True Then
            InsertChk("의료고도3_신경성희귀난치성질환", Color.Maroon)
            sumCount = sumCount + 1
        End If

        If sumCount >= 1 Then
            InsertChk("의료고도3_2", Color.Red)
        End If

        ' The disease flags are tested again directly instead of through sumCount. The result is
        ' the same as sumCount ≥ 1 combined with ADL ≥ 18.
        If ctx.Record.ADL >= 18 AndAlso (ctx.Record.뇌성마비 = True Or ctx.Record.척수손상에의한마비 = True Or ctx.Record.편마비 = True Or ctx.Record.파킨슨병 = True Or
                 ctx.Record.후천성면역결핍증 = True Or ctx.Record.다발성경화증 = True Or ctx.Record.사지마비 = True Or ctx.Record.신경성희귀난치성질환 = True) Then
            InsertGrade("의료고도", "S_의료고도3", "E_의료고도3", Color.FromArgb(230, 230, 255))
        End If

        '★★★★ 의료고도 검증
        sumCount = 0
        If ctx.Record.욕창3단계이상 = True Then
            InsertChk("의료고도4_3단계이상욕창포함", Color.Red)
        End If

        '압력을줄여주는도구사용
        If ctx.Record.압력도구사용 = True Then
            InsertChk("의료고도4_압력을줄여주는도구사용", Color.Maroon)
            sumCount = sumCount + 1
        End If

        '체위변경
        If ctx.Record.체위변경 = True Then
            InsertChk("의료고도4_체위변경", Color.Maroon)
            sumCount = sumCount + 1
        End If

        '피부문제를해결하기위한영양공급
        If ctx.Record.피부영양공급 = True Then
            InsertChk("의료고도4_피부문제를해결하기위한영양공급", Color.Maroon)
            sumCount = sumCount + 1
        End If

        '피부궤양드레싱
        If ctx.Record.피부궤양드레싱 = True Then
            InsertChk("의료고도4_피부궤양드레싱", Color.Maroon)
            sumCount = sumCount + 1
        End If

        ' The summary mark needs two or more of the four pressure-ulcer care items, not one.
        If sumCount >= 2 Then
            InsertChk("의료고도4_2", Color.Red)
        End If

        ' Placement reads the record's own 피부궤양치료수 value. The local sumCount only drives the
        ' summary mark above.
        If ctx.Record.욕창3단계이상 = True AndAlso ctx.Record.피부궤양치료수 >= 2 Then
            InsertGrade("의료고도", "S_의료고도4", "E_의료고도4", Color.FromArgb(230, 230, 255))
        End If


        '★★★★ 의료고도 검증
        sumCount = 0
        If ctx.Record.매일통증있음 = True Then
            InsertChk("의료고도5_매일통증이있음", Color.Red)
        End If
        If ctx.Record.VAS >= 7 Then
            InsertChk("의료고도5_시각통증(VAS)등급-7점이상", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If ctx.Record.NRS >= 7 Then
            InsertChk("의료고도5_숫자통증(NRS)등급-7점이상", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If ctx.Record.FPS >= 4 Then
            InsertChk("의료고도5_얼굴통증(FPS)등급-4단계이상", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If sumCount >= 1 Then
            InsertChk("의료고도5_2", Color.Red)
        End If

        ' Daily pain plus at least one scale at its threshold (VAS ≥ 7, NRS ≥ 7 or FPS ≥ 4). From
        ' "091" on, pain-related treatment is also required.
        sumCheck1 = ctx.Record.매일통증있음 AndAlso sumCount >= 1
        sumCheck2 = True
        If _listRecord.Version >= "091" Then
            '통증관련치료
            If ctx.Record.통증관련치료 = True Then
                InsertChk("의료고도5_3_통증관련치료", Color.Red)
            Else
                sumCheck2 = False
            End If
        End If
        '조건일치시 범주배치
        If sumCheck1 = True Then
            If sumCheck2 = True Then
                InsertGrade("의료고도", "S_의료고도5", "E_의료고도5", Color.FromArgb(230, 230, 255))
            End If
        End If

        '★★★★ 의료고도 검증
        If (ctx.Record.ADL >= 4 And ctx.Record.ADL <= 8) = False Then
            ' Passes when ADL lies outside 4 to 8. Example: ADL 3 or 9 passes, while ADL 6 fails
            ' and blocks 의료고도6 even when diabetes, foot infection and foot dressing are all
            ' present.
            InsertChk("의료고도6_ADL점수4-8제외", Color.Red)
        End If
        If ctx.Record.당뇨 = True Then
            InsertChk("의료고도6_당뇨", Color.Red)
        End If
        If ctx.Record.발의감염 = True Then
            InsertChk("의료고도6_발의감염", Color.Red)
        End If
        If ctx.Record.피부궤양외드레싱_발 = True Then
            InsertChk("의료고도6_발에드레싱여부", Color.Red)
        End If
        If (ctx.Record.ADL >= 4 And ctx.Record.ADL <= 8) = False AndAlso ctx.Record.당뇨 = True AndAlso
            ctx.Record.발의감염 = True AndAlso ctx.Record.피부궤양외드레싱_발 = True Then
            InsertGrade("의료고도", "S_의료고도6", "E_의료고도6", Color.FromArgb(230, 230, 255))
        End If

        '★★★★ 의료고도 검증
        sumCount = 0
        If ctx.Record.경관영양사용 = True Then
            InsertChk("의료고도7_경관영양사용", Color.Red)
        End If
        If ctx.Record.칼로리51이상 = True Then
            InsertChk("의료고도7_경관영양섭취한칼로리비율(51%이상)", Color.Maroon)
            sumCount = sumCount + 1
        End If
        ' The 26–50% calorie band counts only together with more than 500 ml of fluid. Either flag
        ' alone adds nothing.
        If ctx.Record.칼로리26_50 = True And
            ctx.Record.섭취수분501이상 = True Then
            InsertChk("의료고도7_칼로리(26~50%)및섭취수분양501ml이상", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If sumCount >= 1 Then
            InsertChk("의료고도7_2", Color.Red)
        End If

        sumCheck1 = False
        sumCheck2 = True
        '7일이상경관
        If _listRecord.Version >= "091" Then
            If ctx.Record.경관실시일수 >= 7 Then
                InsertChk("의료고도7_3_7일이상경관영양", Color.Red)
            Else
                sumCheck2 = False
            End If
        End If
        ' Computed after the version check. The assignment at the top of the block is only a
        ' reset.
        sumCheck1 = ctx.Record.경관영양사용 = True AndAlso
           (ctx.Record.칼로리51이상 = True Or (ctx.Record.칼로리26_50 = True And ctx.Record.섭취수분501이상 = True))

        '조건일치시 범주배치
        If sumCheck1 = True Then
            If sumCheck2 = True Then
                InsertGrade("의료고도", "S_의료고도7", "E_의료고도7", Color.FromArgb(230, 230, 255))
            End If
        End If


        '★★★★ 의료고도 검증
        If ctx.Record.화상2도이상 Then
            InsertChk("의료고도8_2도이상화상", Color.Red)
        End If
        ' Second-degree or worse burns are enough on their own before "091". From "091" on,
        ' burn-related care must also be recorded.
        sumCheck1 = ctx.Record.화상2도이상 = True
        sumCheck2 = True
        If _listRecord.Version >= "091" Then
            If ctx.Record.화상관련처치 = True Then
                InsertChk("의료고도8_2_화상관련처치", Color.Red)
            Else
                sumCheck2 = False
            End If
        End If
        '조건일치시 범주배치
        If sumCheck1 = True Then
            If sumCheck2 = True Then
                InsertGrade("의료고도", "S_의료고도8", "E_의료고도8", Color.FromArgb(230, 230, 255))
            End If
        End If

        If ctx.Record.기관절개관관리 = True Then
            InsertChk("의료고도9_기관절개관관리", Color.Red)
        End If
        ' A single flag decides both the mark and the placement.
        If ctx.Record.기관절개관관리 = True Then
            InsertGrade("의료고도", "S_의료고도9", "E_의료고도9", Color.FromArgb(230, 230, 255))
        End If


        '★★★★ 의료고도 검증
        sumCheck1 = ctx.Record.산소요법
        sumCheck2 = True
        ' Everything in this block, including the placement, sits inside this If. Without oxygen
        ' therapy nothing is marked or placed.
        If ctx.Record.산소요법 = True Then
            InsertChk("의료고도10_산소요법", Color.Red)
            If _listRecord.Version >= "091" Then
                sumCount = 0
                '7일이상산소투여
                If ctx.Record.산소투여일수 >= 7 Then
                    InsertChk("의료고도10_2_7일이상산소투여", Color.Red)
                    sumCount = sumCount + 1
                End If

                '산소포화도90%이하
                If ctx.Record.산소포화도 <= 90 Then
                    InsertChk("의료고도10_3_산소포화도90%이하", Color.Red)
                    sumCount = sumCount + 1
                End If
                ' From "091" on, both sub-conditions are required (sumCount = 2). Example: 8 days
                ' of oxygen at 92% saturation gives sumCount 1, so there is no placement. Before
                ' "091", sumCheck2 stays True.
                sumCheck2 = sumCount = 2
            End If
            '조건일치시 범주배치
            If sumCheck1 = True Then
                If sumCheck2 = True Then
                    InsertGrade("의료고도", "S_의료고도10", "E_의료고도10", Color.FromArgb(230, 230, 255))
                End If
            End If
        End If

        '★★★★ 의료중도 검증
        If ctx.Record.당뇨 = True Then
            InsertChk("의료중도1_당뇨", Color.Red)
        End If
        If ctx.Record.인슐린매일투여 = True Then
            InsertChk("의료중도1_인슐린매일투여", Color.Red)
        End If
        If ctx.Record.혈당검사매일실시 = True Then
            InsertChk("의료중도1_혈당검사매일실시여부", Color.Red)
        End If
        ' All three diabetes conditions must hold. Each one is still marked separately even when
        ' the block fails.
        If ctx.Record.당뇨 = True AndAlso
            ctx.Record.인슐린매일투여 = True AndAlso
            ctx.Record.혈당검사매일실시 = True Then
            InsertGrade("의료중도", "S_의료중도1", "E_의료중도1", Color.FromArgb(230, 230, 255))
        End If

        '★★★★ 의료중도 검증
        sumCount = 0
        '수술3개월이내루관리
        If ctx.Record.수술3개월이내루 = True Then
            InsertChk("의료중도2_수술3개월이내루관리", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '출혈.감염등으로인한루관리
        If ctx.Record.출혈감염등루 = True Then
            InsertChk("의료중도2_출혈.감염등으로인한루관리", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If sumCount >= 1 Then
            InsertChk("의료중도2_1", Color.Red)
        End If
        ' A second reset starts the count for the stoma-type group. The earlier count was only
        ' used for the 의료중도2_1 mark.
        sumCount = 0
        '배뇨관련루관리
        If ctx.Record.배뇨관련루 = True Then
            InsertChk("의료중도2_배뇨관련루관리", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '배변관련루관리
        If ctx.Record.배변관련루 = True Then
            InsertChk("의료중도2_배변관련루관리", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '영양관련루관리
        If ctx.Record.영양관련루 = True Then
            InsertChk("의료중도2_영양관련루관리", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If sumCount >= 1 Then
            InsertChk("의료중도2_2", Color.Red)
        End If

        ' One item is needed from each group. Example: 수술3개월이내루 with 영양관련루 is placed, while 배뇨관련루
        ' alone is not. Any one of the second group's flags also satisfies 의료경도2.
        If ((ctx.Record.수술3개월이내루 = True Or ctx.Record.출혈감염등루 = True) And (ctx.Record.배뇨관련루 = True Or ctx.Record.배변관련루 = True Or ctx.Record.영양관련루 = True)) Then
            InsertGrade("의료중도", "S_의료중도2", "E_의료중도2", Color.FromArgb(230, 230, 255))
        End If

        '★★★★ 의료중도 검증
        sumCount = 0
        If ctx.Record.치매 = True Then
            InsertChk("의료중도3_치매", Color.Red)
        End If
        '행동심리증상에대한약물치료여부
        If ctx.Record.행동심리약물치료 = True Then
            InsertChk("의료중도3_행동심리증상에대한약물치료여부", Color.Red)
        End If
        '망상
        If ctx.Record.망상자주이상 = True Then
            InsertChk("의료중도3_망상", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '환각
        If ctx.Record.환각자주이상 = True Then
            InsertChk("의료중도3_환각", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '초조/공격성
        If ctx.Record.초조공격성자주이상 = True Then
            InsertChk("의료중도3_초조/공격성", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '탈억제
        If ctx.Record.탈억제자주이상 = True Then
            InsertChk("의료중도3_탈억제", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '케어에대한저항
        If ctx.Record.케어에대한저항자주이상 = True Then
            InsertChk("의료중도3_케어에대한저항", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '배회
        If ctx.Record.배회자주이상 = True Then
            InsertChk("의료중도3_배회", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If sumCount >= 1 Then
            InsertChk("의료중도3_3", Color.Red)
        End If
        ' Dementia and behavioural-symptom medication are both required, plus at least one symptom
        ' flagged as frequent.
        If (ctx.Record.치매 = True AndAlso ctx.Record.행동심리약물치료 = True) And
             (ctx.Record.망상자주이상 = True Or ctx.Record.환각자주이상 = True Or
             ctx.Record.초조공격성자주이상 = True Or ctx.Record.케어에대한저항자주이상 = True Or
             ctx.Record.배회자주이상 = True Or ctx.Record.탈억제자주이상 = True) Then
            InsertGrade("의료중도", "S_의료중도3", "E_의료중도3", Color.FromArgb(230, 230, 255))
        End If

        '★★★★ 의료중도 검증
        sumCount = 0
        ' The ADL range 11–17 sits directly below 의료고도3's ADL ≥ 18, and the disease list is the
        ' same. The same diagnosis therefore places the record in only one of the two blocks.
        If ctx.Record.ADL >= 11 And ctx.Record.ADL <= 17 Then
            InsertChk("의료중도4_ADL점수11-17점", Color.Red)
        End If
        '뇌성마비
        If ctx.Record.뇌성마비 = True Then
            InsertChk("의료중도4_뇌성마비", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '척수손상에의한마비
        If ctx.Record.척수손상에의한마비 = True Then
            InsertChk("의료중도4_척수손상에의한마비", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '편마비
        If ctx.Record.편마비 = True Then
            InsertChk("의료중도4_편마비", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '파킨슨병
        If ctx.Record.파킨슨병 = True Then
            InsertChk("의료중도4_파킨슨병", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '후천성면역결핍증
        If ctx.Record.후천성면역결핍증 = True Then
            InsertChk("의료중도4_후천성면역결핍증", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '다발성경화증
        If ctx.Record.다발성경화증 = True Then
            InsertChk("의료중도4_다발성경화증", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '사지마비
        If ctx.Record.사지마비 = True Then
            InsertChk("의료중도4_사지마비", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '신경성희귀난치성질환
        If ctx.Record.신경성희귀난치성질환 = True Then
            InsertChk("의료중도4_신경성희귀난치성질환", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If sumCount >= 1 Then
            InsertChk("의료중도4_2", Color.Red)
        End If
        If (ctx.Record.ADL >= 11 And ctx.Record.ADL <= 17) AndAlso
             (ctx.Record.뇌성마비 = True Or ctx.Record.척수손상에의한마비 = True Or
             ctx.Record.편마비 = True Or ctx.Record.파킨슨병 = True Or
            ctx.Record.후천성면역결핍증 = True Or ctx.Record.다발성경화증 = True Or
             ctx.Record.사지마비 = True Or ctx.Record.신경성희귀난치성질환 = True) Then
            InsertGrade("의료중도", "S_의료중도4", "E_의료중도4", Color.FromArgb(230, 230, 255))
        End If

        '★★★★ 의료중도 검증
        '2단계욕창포함
        sumCount = 0
        If ctx.Record.욕창2단계 = True Then
            InsertChk("의료중도5_2단계욕창포함", Color.Red)
        End If
        '압력을줄여주는도구사용
        If ctx.Record.압력도구사용 = True Then
            InsertChk("의료중도5_압력을줄여주는도구사용", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '체위변경
        If ctx.Record.체위변경 = True Then
            InsertChk("의료중도5_체위변경", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '피부문제를해결하기위한영양공급
        If ctx.Record.피부영양공급 = True Then
            InsertChk("의료중도5_피부문제를해결하기위한영양공급", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '피부궤양드레싱
        If ctx.Record.피부궤양드레싱 = True Then
            InsertChk("의료중도5_피부궤양드레싱", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If sumCount >= 2 Then
            InsertChk("의료중도5_2", Color.Red)
        End If
        ' This mirrors 의료고도4 for stage-2 ulcers. Placement again uses 피부궤양치료수 ≥ 2, not sumCount.
        If ctx.Record.욕창2단계 = True AndAlso
            ctx.Record.피부궤양치료수 >= 2 Then
            InsertGrade("의료중도", "S_의료중도5", "E_의료중도5", Color.FromArgb(230, 230, 255))
        End If

        '★★★★ 의료중도 검증
        sumCount = 0
        If ctx.Record.종종통증있음 = True Or ctx.Record.매일통증있음 = True Then
            InsertChk("의료중도6_통증이있음", Color.Red)
        End If

        If ctx.Record.암성통증치료 Then
            InsertChk("의료중도6_암성통증치료", Color.Red)
        End If
        If ctx.Record.매일통증있음 = True Then
            InsertChk("의료중도6_매일통증이있음", Color.Red)
        End If

        If ctx.Record.VAS >= 4 And ctx.Record.VAS <= 6 Then
            InsertChk("의료중도6_시각통증(VAS)등급-4-6점", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If ctx.Record.NRS >= 4 And ctx.Record.NRS <= 6 Then
            InsertChk("의료중도6_숫자통증(NRS)등급-4-6점", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If ctx.Record.FPS = 3 Then
            InsertChk("의료중도6_시각통증(VAS)등급-3단계", Color.Maroon)
            sumCount = sumCount + 1
        End If

        ' Path one: daily pain with 보통통증. From "091" on, this path also needs pain-related
        ' treatment through sumCheck3.
        sumCheck1 = ctx.Record.매일통증있음 And ctx.Record.보통통증
        ' Path two: occasional or daily pain with cancer-pain treatment. The version gate does not
        ' apply to this path.
        sumCheck2 = (ctx.Record.종종통증있음 Or ctx.Record.매일통증있음) And ctx.Record.암성통증치료
        sumCheck3 = True
        If _listRecord.Version >= "091" Then
            If ctx.Record.통증관련치료 Then
                InsertChk("의료중도6_3_통증관련치료", Color.Red)
            Else
                sumCheck3 = False '통증관련치료
            End If
        End If

        ' The pain-scale count (VAS 4–6, NRS 4–6, FPS 3) only drives this summary mark. It plays
        ' no part in placement.
        If sumCount >= 1 Then InsertChk("의료중도6_2", Color.Red)
        ' Example: occasional pain with cancer-pain treatment places the record even on version
        ' "091" with no pain-related treatment, because sumCheck2 bypasses sumCheck3.
        If (sumCheck1 AndAlso sumCheck3) OrElse sumCheck2 Then
            InsertGrade("의료중도", "S_의료중도6", "E_의료중도6", Color.FromArgb(230, 230, 255))
        End If


        '★★★★ 의료중도 검증
        sumCount = 0
        sumCheck2 = True
        ' Only the exact string "090" takes the first branch. Every other value, including older
        ' versions, takes Case Else.
        Select Case _listRecord.Version
            Case "090"
                If ctx.Record.일정한배뇨계획 Then
                    InsertChk("의료중도7_일정하게짜여진배뇨계획", Color.Maroon)
                    sumCount = sumCount + 1
                End If
                If ctx.Record.방광훈련프로그램 Then
                    InsertChk("의료중도7_방광훈련프로그램", Color.Maroon)
                    sumCount = sumCount + 1
                End If
                If ctx.Record.규칙적도뇨 Then
                    InsertChk("의료중도7_규칙적도뇨", Color.Maroon)
                    sumCount = sumCount + 1
                End If
                If sumCount >= 1 Then
                    InsertChk("의료중도7_1", Color.Red)
                End If
                If ctx.Record.배뇨일지작성 Then
                    InsertChk("의료중도7_배뇨일지작성여부", Color.Red)
                End If
            Case Else
                If ctx.Record.소변조절상태 > 0 Then
                    InsertChk("의료중도7_1_소변조절상태가끔실금이상", Color.Red)
                End If
                '1.일정하게짜여진배뇨계획
                If ctx.Record.일정한배뇨계획 Then
                    InsertChk("의료중도7_일정하게짜여진배뇨계획", Color.Maroon)
                    sumCount = sumCount + 1
                End If
                '2.방광훈련프로그램
                If ctx.Record.방광훈련프로그램 Then
                    InsertChk("의료중도7_방광훈련프로그램", Color.Maroon)
                    sumCount = sumCount + 1
                End If
                '3.규칙적도뇨
                If ctx.Record.규칙적도뇨 Then
                    InsertChk("의료중도7_규칙적도뇨", Color.Maroon)
                    sumCount = sumCount + 1
                End If
                If sumCount >= 1 Then
                    InsertChk("의료중도7_2", Color.Red)
                End If
                '4.배뇨일지작성여부
                If ctx.Record.배뇨일지작성 Then
                    InsertChk("의료중도7_3_배뇨일지작성여부", Color.Red)
                End If
                If ctx.Record.배뇨일지작성일수 >= 7 Then
                    InsertChk("의료중도7_4_7일이상배뇨일지작성", Color.Red)
                Else
                    sumCheck2 = False
                End If
                ' This overwrites the False that may have been set just above. The result needs an
                ' incontinence state above 0 and at least 7 diary days. In the "090" branch
                ' sumCheck2 stays True.
                sumCheck2 = ctx.Record.소변조절상태 > 0 AndAlso (ctx.Record.배뇨일지작성일수 >= 7)
        End Select

        ' Both branches share this rule: any one bladder programme plus a voiding diary. Example:
        ' on "091", a plan and a diary with 소변조절상태 0 still give no placement, because sumCheck2 is
        ' False.
        sumCheck1 = (ctx.Record.일정한배뇨계획 Or ctx.Record.방광훈련프로그램 Or ctx.Record.규칙적도뇨) And ctx.Record.배뇨일지작성
        '조건일치시 범주배치
        If sumCheck1 = True Then
            If sumCheck2 = True Then
                InsertGrade("의료중도", "S_의료중도7", "E_의료중도7", Color.FromArgb(230, 230, 255))
            End If
        End If

        '★★★★ 의료중도 검증
        If ctx.Record.정맥주사투약 = True Then
            InsertChk("의료중도8_정맥주사에의한투약", Color.Red)
        End If
        '3일이상정맥주사
        sumCheck1 = ctx.Record.정맥주사투약
        sumCheck2 = True
        ' Before "091", any intravenous medication is enough. From "091" on, at least 3 days are
        ' required.
        If _listRecord.Version >= "091" Then
            If ctx.Record.정맥주사투약일수 >= 3 Then
                InsertChk("의료중도8_2_3일이상정맥주사", Color.Red)
            Else
                sumCheck2 = False '3일이상정맥주사
            End If
        End If
        If sumCheck1 = True Then
            If sumCheck2 = True Then '하나로 조건 확인
                InsertGrade("의료중도", "S_의료중도8", "E_의료중도8", Color.FromArgb(230, 230, 255))
            End If
        End If

        '★★★★ 의료중도 검증
        If ctx.Record.하기도증기흡입 = True Then
            InsertChk("의료중도9_하기도증기흡입치료", Color.Red)
        End If
        ' A single flag decides both the mark and the placement.
        If ctx.Record.하기도증기흡입 = True Then
            InsertGrade("의료중도", "S_의료중도9", "E_의료중도9", Color.FromArgb(230, 230, 255))
        End If

        '★★★★ 의료중도 검증

        If ctx.Record.수술창상 Then
            InsertChk("의료중도10_수술창상", Color.Red)
        End If
        If ctx.Record.수술창상치료 Then
            InsertChk("의료중도10_수술창상치료", Color.Red)
        End If
        If ctx.Record.개방성피부병변 Then
            InsertChk("의료중도10_개방성피부병변", Color.Red)
        End If
        If ctx.Record.피부궤양외드레싱 Then
            InsertChk("의료중도10_피부궤양이외의드레싱", Color.Red)
        End If

        ' Either pair is enough: a surgical wound with wound treatment, or an open skin lesion
        ' with non-ulcer dressing. A surgical wound alone does not qualify.
        If (ctx.Record.수술창상 And ctx.Record.수술창상치료) Or (ctx.Record.개방성피부병변 And ctx.Record.피부궤양외드레싱) Then
            InsertGrade("의료중도", "S_의료중도10", "E_의료중도10", Color.FromArgb(230, 230, 255))
        End If


        If ctx.Record.ADL >= 6 Then
            InsertChk("의료경도1_ADL점수6점이상", Color.Red)
        End If
        If ctx.Record.전문재활치료실시일수 >= 2 Then
            InsertChk("의료경도1_전문재활치료실시한날수(2일이상)", Color.Red)
        End If
        ' Example: ADL 6 with 2 rehabilitation days is placed as 의료경도. ADL 5 is not, whatever the
        ' number of days.
        If ctx.Record.ADL >= 6 AndAlso ctx.Record.전문재활치료실시일수 >= 2 Then
            InsertGrade("의료경도", "S_의료경도1", "E_의료경도1", Color.FromArgb(230, 230, 255))
        End If

        '★★★★ 의료경도 검증
        sumCount = 0
        '배뇨관련루관리
        If ctx.Record.배뇨관련루 = True Then
            InsertChk("의료경도2_배뇨관련루관리", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '배변관련루관리
        If ctx.Record.배변관련루 = True Then
            InsertChk("의료경도2_배변관련루관리", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '영양관련루관리
        If ctx.Record.영양관련루 = True Then
            InsertChk("의료경도2_영양관련루관리", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If sumCount >= 1 Then
            InsertChk("의료경도2_1", Color.Red)
        End If
        ' Any one stoma type is enough here, while 의료중도2 also needs a surgery- or
        ' complication-related reason.
        If ctx.Record.배뇨관련루 Or ctx.Record.배변관련루 Or ctx.Record.영양관련루 Then
            InsertGrade("의료경도", "S_의료경도2", "E_의료경도2", Color.FromArgb(230, 230, 255))
        End If

        '★★★★ 의료경도 검증
        sumCount = 0
        If ctx.Record.치매 Then
            InsertChk("의료경도3_치매", Color.Red)
        End If
        '치매관련약제투여여부
        If ctx.Record.치매관련약제투여 Then
            InsertChk("의료경도3_치매관련약제투여여부", Color.Red)
        End If
        '우울/낙담
        If ctx.Record.우울낙담자주이상 Then
            InsertChk("의료경도3_우울/낙담", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '불안
        If ctx.Record.불안자주이상 Then
            InsertChk("의료경도3_불안", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '이상운동증상또는반복적행동
        If ctx.Record.이상운동증상자주이상 Then
            InsertChk("의료경도3_이상운동증상또는반복적행동", Color.Maroon)
            sumCount = sumCount + 1
        End If
        '수면/야간행동
        If ctx.Record.수면야간행동자주이상 Then
            InsertChk("의료경도3_수면/야간행동", Color.Maroon)
            sumCount = sumCount + 1
        End If
        If sumCount >= 1 Then
            InsertChk("의료경도3_3", Color.Red)
        End If
        ' This has the same shape as 의료중도3, with dementia medication and a different set of
        ' frequent symptoms.
        If (ctx.Record.치매 = True AndAlso ctx.Record.치매관련약제투여 = True) And
            (ctx.Record.우울낙담자주이상 = True Or ctx.Record.불안자주이상 = True Or
             ctx.Record.이상운동증상자주이상 = True Or ctx.Record.수면야간행동자주이상 = True) Then
            InsertGrade("의료경도", "S_의료경도3", "E_의료경도3", Color.FromArgb(230, 230, 255))
        End If

        '선택입원군
        If ctx.Record.Grade = "" Then
            ' Runs only when no earlier step left a value in Record.Grade.
            InsertChk("선택입원군", Color.Red)
            InsertGrade("선택입원군", "S_선택입원군", "E_선택입원군", Color.FromArgb(230, 230, 255))
        End If

        '########################################################
        Dim SetSheetData As New Action(Of String, String)(Sub(ByVal CellTag As String, ByVal Value As String)
                                                              ' Each value goes into the cell found by its tag on
                                                              ' FpSpread2's first sheet. The tag strings here must
                                                              ' match the tags defined on that sheet.
                                                              FpSpread2.Sheets(0).GetCellFromTag(Nothing, CellTag).Value = Value
                                                          End Sub)
        SetSheetData("차트번호", _listRecord.Chart)
        SetSheetData("수진자명", _listRecord.Suname)
        ' Val turns the age text into a number, so "045" is shown as 45, and non-numeric text is
        ' shown as 0.
        SetSheetData("성/나이", _listRecord.Sex & "/" & Val(_listRecord.Nai))
        ' The number is split into 4-2-2 digit groups by the format string. A non-numeric value
        ' becomes 0 and is shown as 0000-00-00.
        SetSheetData("작성일자", Format(Val(_listRecord.Ymd), "0000-00-00"))
        SetSheetData("입원일자", Format(Val(_listRecord.Ibymd), "0000-00-00"))
        SetSheetData("시작일자", Format(Val(_listRecord.Startymd), "0000-00-00"))
        If _listRecord.Byungsil <> "" Then
            ' The code is split into characters 1–3, 4–7 and 8–9. Example: "ABC1234XY" is shown as
            ' "ABC/1234/XY", and a shorter code leaves the last parts empty.
            SetSheetData("병동", Strings.Left(_listRecord.Byungsil, 3) & "/" & Mid(_listRecord.Byungsil, 4, 4) & "/" & Mid(_listRecord.Byungsil, 8, 2))
        End If
        ' The ADL shown comes from _listRecord, while every check above read ctx.Record.ADL.
        SetSheetData("ADL점수", _listRecord.ADL)
        ' This is the grade held in Record.Grade after all blocks have run.
        SetSheetData("등급", ctx.Record.Grade)

    End Sub

    '####################################################################################################################################################################################################################
    Private Sub chkAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkAll.CheckedChanged
        ' Toggles made while FormLoadChk is False do not call ShowAll.
        If FormLoadChk Then
            ShowAll(chkAll.Checked)
        End If
    End Sub

End Class
End Namespace
