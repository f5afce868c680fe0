Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmLtcDRGCheck
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkAll = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.FpSpread2 = New FarPoint.Win.Spread.FpSpread()
        Me.FpSpread2_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.FpSpread1 = New FarPoint.Win.Spread.FpSpread()
        Me.FpSpread1_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.FpSpread1_Sheet2 = New FarPoint.Win.Spread.SheetView()
        Me.FpSpread1_Sheet3 = New FarPoint.Win.Spread.SheetView()
        Me.Panel1.SuspendLayout()
        CType(Me.FpSpread2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread2_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chkAll)
        Me.Panel1.Controls.Add(Me.btnExit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(760, 35)
        Me.Panel1.TabIndex = 0
        '
        'chkAll
        '
        Me.chkAll.Location = New System.Drawing.Point(8, 6)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Size = New System.Drawing.Size(160, 23)
        Me.chkAll.TabIndex = 0
        Me.chkAll.Text = "전체 분류기준 보기"
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Location = New System.Drawing.Point(680, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 28)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "종료"
        '
        'FpSpread2: the patient summary, one label row over one value row.
        '
        Me.FpSpread2.Dock = System.Windows.Forms.DockStyle.Top
        Me.FpSpread2.Location = New System.Drawing.Point(0, 35)
        Me.FpSpread2.Name = "FpSpread2"
        Me.FpSpread2.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpread2_Sheet1})
        Me.FpSpread2.Size = New System.Drawing.Size(760, 50)
        Me.FpSpread2.TabIndex = 1
        Me.FpSpread2_Sheet1.Reset()
        Me.FpSpread2_Sheet1.SheetName = "Sheet1"
        Me.FpSpread2_Sheet1.ColumnCount = 9
        Me.FpSpread2_Sheet1.RowCount = 2
        Me.FpSpread2_Sheet1.ColumnHeader.Visible = False
        Me.FpSpread2_Sheet1.RowHeader.Visible = False
        Dim summaryTags As String() = {"차트번호", "수진자명", "성/나이", "작성일자", "입원일자", "시작일자", "병동", "ADL점수", "등급"}
        For c As Integer = 0 To summaryTags.Length - 1
            Me.FpSpread2_Sheet1.Columns.Get(c).Width = 82.0!
            Me.FpSpread2_Sheet1.Columns.Get(c).Locked = True
            Me.FpSpread2_Sheet1.Columns.Get(c).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            Me.FpSpread2_Sheet1.Cells.Get(0, c).Value = summaryTags(c)
            Me.FpSpread2_Sheet1.Cells.Get(0, c).BackColor = System.Drawing.Color.Gainsboro
            Me.FpSpread2_Sheet1.Cells.Get(1, c).Tag = summaryTags(c)
        Next
        '
        'FpSpread1: one criteria sheet per record version.
        '
        Me.FpSpread1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FpSpread1.Location = New System.Drawing.Point(0, 85)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpread1_Sheet1, Me.FpSpread1_Sheet2, Me.FpSpread1_Sheet3})
        Me.FpSpread1.Size = New System.Drawing.Size(760, 560)
        Me.FpSpread1.TabIndex = 2
        Me.FpSpread1.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Never
        SetCriteriaSheet(Me.FpSpread1_Sheet1, "090")
        SetCriteriaSheet(Me.FpSpread1_Sheet2, "091")
        SetCriteriaSheet(Me.FpSpread1_Sheet3, "092")
        '
        'frmLtcDRGCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 645)
        Me.Controls.Add(Me.FpSpread1)
        Me.Controls.Add(Me.FpSpread2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmLtcDRGCheck"
        Me.Text = "환자군 분류체계 확인"
        Me.Panel1.ResumeLayout(False)
        CType(Me.FpSpread2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread2_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1_Sheet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    ' One block per classification: "block|item|item..". An item is the tag suffix after
    ' "block_" (empty before "=" means the block name itself), optionally "=shown text";
    ' "+" marks items of 091 and later, "-" items of 090 only.
    Private Shared ReadOnly CriteriaBlocks As String() = {
        "의료최고도1|ADL점수11점이상|혼수=혼수(ADL 전체 전적인 도움)|중심정맥영양|인공호흡기|2=혼수·중심정맥영양·인공호흡기 중 1개 이상",
        "의료고도1|ADL점수10점이하|중심정맥영양|인공호흡기|2=중심정맥영양·인공호흡기 중 1개 이상",
        "의료고도2|발열여부|발열원인검사여부|탈수|구토|체중감소|3=탈수·구토·체중감소 중 1개 이상|+4_3일이상의발열=3일 이상의 발열",
        "의료고도3|ADL점수18점이상|뇌성마비|척수손상에의한마비|편마비|파킨슨병|후천성면역결핍증|다발성경화증|사지마비|신경성희귀난치성질환|2=위 질환 중 1개 이상",
        "의료고도4|3단계이상욕창포함|압력을줄여주는도구사용|체위변경|피부문제를해결하기위한영양공급|피부궤양드레싱|2=위 처치 중 2개 이상",
        "의료고도5|매일통증이있음|시각통증(VAS)등급-7점이상|숫자통증(NRS)등급-7점이상|얼굴통증(FPS)등급-4단계이상|2=위 통증등급 중 1개 이상|+3_통증관련치료=통증관련치료",
        "의료고도6|ADL점수4-8제외|당뇨|발의감염|발에드레싱여부",
        "의료고도7|경관영양사용|경관영양섭취한칼로리비율(51%이상)|칼로리(26~50%)및섭취수분양501ml이상|2=위 칼로리 조건 중 1개 이상|+3_7일이상경관영양=7일 이상 경관영양",
        "의료고도8|2도이상화상|+2_화상관련처치=화상관련처치",
        "의료고도9|기관절개관관리",
        "의료고도10|산소요법|+2_7일이상산소투여=7일 이상 산소투여|+3_산소포화도90%이하=산소포화도 90% 이하",
        "의료중도1|당뇨|인슐린매일투여|혈당검사매일실시여부",
        "의료중도2|수술3개월이내루관리|출혈.감염등으로인한루관리|1=위 사유 중 1개 이상|배뇨관련루관리|배변관련루관리|영양관련루관리|2=위 루 관리 중 1개 이상",
        "의료중도3|치매|행동심리증상에대한약물치료여부|망상|환각|초조/공격성|탈억제|케어에대한저항|배회|3=위 증상 중 1개 이상",
        "의료중도4|ADL점수11-17점|뇌성마비|척수손상에의한마비|편마비|파킨슨병|후천성면역결핍증|다발성경화증|사지마비|신경성희귀난치성질환|2=위 질환 중 1개 이상",
        "의료중도5|2단계욕창포함|압력을줄여주는도구사용|체위변경|피부문제를해결하기위한영양공급|피부궤양드레싱|2=위 처치 중 2개 이상",
        "의료중도6|통증이있음|암성통증치료|매일통증이있음|시각통증(VAS)등급-4-6점|숫자통증(NRS)등급-4-6점|시각통증(VAS)등급-3단계=얼굴통증(FPS)등급-3단계|2=위 통증등급 중 1개 이상|+3_통증관련치료=통증관련치료",
        "의료중도7|+1_소변조절상태가끔실금이상=소변조절상태 가끔 실금 이상|일정하게짜여진배뇨계획|방광훈련프로그램|규칙적도뇨|-1=위 배뇨방법 중 1개 이상|+2=위 배뇨방법 중 1개 이상|-배뇨일지작성여부|+3_배뇨일지작성여부=배뇨일지작성여부|+4_7일이상배뇨일지작성=7일 이상 배뇨일지 작성",
        "의료중도8|정맥주사에의한투약|+2_3일이상정맥주사=3일 이상 정맥주사",
        "의료중도9|하기도증기흡입치료",
        "의료중도10|수술창상|수술창상치료|개방성피부병변|피부궤양이외의드레싱",
        "의료경도1|ADL점수6점이상|전문재활치료실시한날수(2일이상)",
        "의료경도2|배뇨관련루관리|배변관련루관리|영양관련루관리|1=위 루 관리 중 1개 이상",
        "의료경도3|치매|치매관련약제투여여부|우울/낙담|불안|이상운동증상또는반복적행동|수면/야간행동|3=위 증상 중 1개 이상",
        "선택입원군|=위 분류에 해당하지 않음"}

    ' Columns 1-2 (TagLine) receive the matched blocks, columns 3-4 (from StartLine) hold every
    ' block: a title row tagged S_<block> in the first column, one row per criterion tagged
    ' <block>_<item>, and E_<block> on the second column of the last row. Row EndLine ends the table.
    Private Shared Sub SetCriteriaSheet(sheet As FarPoint.Win.Spread.SheetView, version As String)
        sheet.Reset()
        sheet.SheetName = version
        sheet.ColumnCount = 5
        sheet.RowCount = 300
        Dim widths As Single() = {10.0!, 330.0!, 30.0!, 330.0!, 30.0!}
        For c As Integer = 0 To 4
            sheet.Columns.Get(c).Width = widths(c)
            sheet.Columns.Get(c).Locked = True
        Next
        sheet.Columns.Get(1).Tag = "TagLine"
        sheet.Columns.Get(3).Tag = "StartLine"
        Dim boldFont As New System.Drawing.Font(System.Windows.Forms.Control.DefaultFont, System.Drawing.FontStyle.Bold)
        sheet.Cells.Get(0, 1).Value = "해당 환자군 분류"
        sheet.Cells.Get(0, 1).Font = boldFont
        sheet.Cells.Get(0, 3).Value = version & " 환자군 분류기준"
        sheet.Cells.Get(0, 3).Font = boldFont
        Dim r As Integer = 2
        For Each block As String In CriteriaBlocks
            Dim parts As String() = block.Split("|"c)
            sheet.Cells.Get(r, 3).Value = parts(0)
            sheet.Cells.Get(r, 3).Tag = "S_" & parts(0)
            sheet.Cells.Get(r, 3).Font = boldFont
            sheet.Cells.Get(r, 3).BackColor = System.Drawing.Color.Gainsboro
            For i As Integer = 1 To parts.Length - 1
                Dim item As String = parts(i)
                If item.StartsWith("+") OrElse item.StartsWith("-") Then
                    If (item.StartsWith("+") = (version = "090")) Then Continue For
                    item = item.Substring(1)
                End If
                Dim key As String = item.Split("="c)(0)
                r += 1
                sheet.Cells.Get(r, 3).Tag = If(key = "", parts(0), parts(0) & "_" & key)
                sheet.Cells.Get(r, 3).Value = "  " & If(item.Contains("="), item.Substring(item.IndexOf("="c) + 1), key)
            Next
            sheet.Cells.Get(r, 4).Tag = "E_" & parts(0)
            r += 2
        Next
        sheet.Rows.Get(r).Tag = "EndLine"
        sheet.RowCount = r + 1
    End Sub
End Class
End Namespace
