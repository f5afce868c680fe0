Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userSpread_환자평가표
    Inherits System.Windows.Forms.UserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    ' One printed form per record version: DataSetting picks the sheet by its name, ldlR.Version.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FpSpread1 = New FarPoint.Win.Spread.FpSpread()
        Me.FpSpread1_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.FpSpread1_Sheet2 = New FarPoint.Win.Spread.SheetView()
        Me.FpSpread1_Sheet3 = New FarPoint.Win.Spread.SheetView()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FpSpread1
        '
        Me.FpSpread1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FpSpread1.Location = New System.Drawing.Point(0, 0)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpread1_Sheet1, Me.FpSpread1_Sheet2, Me.FpSpread1_Sheet3})
        Me.FpSpread1.Size = New System.Drawing.Size(980, 700)
        Me.FpSpread1.TabIndex = 0
        '
        'FpSpread1_Sheet1, FpSpread1_Sheet2, FpSpread1_Sheet3
        '
        Me.FpSpread1_Sheet1.Reset()
        SheetLayout(Me.FpSpread1_Sheet1, "090", 300, EvalForm)
        Me.FpSpread1_Sheet2.Reset()
        SheetLayout(Me.FpSpread1_Sheet2, "091", 300, EvalForm)
        Me.FpSpread1_Sheet3.Reset()
        SheetLayout(Me.FpSpread1_Sheet3, "092", 300, EvalForm)
        '
        'userSpread_환자평가표
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FpSpread1)
        Me.Name = "userSpread_환자평가표"
        Me.Size = New System.Drawing.Size(980, 700)
        CType(Me.FpSpread1_Sheet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    ' Lays out a print sheet (the checklists' too) from its form lines, one row per line:
    '   "!title" a large centred title, "#title" a section title, "|text" a heading with no value cell,
    '   "tag|label" a label and beside it the value cell tagged tag,
    '   "prefix|label|k.text|k:text..." a label, then per choice a box "□" tagged prefix & k and its text
    '   ("k.text" shows "k. text", "k:text" shows text alone, "k:" shows k); choices wrap onto more rows.
    ' A line led by "{lo-hi}" is laid out only on the sheets named lo to hi (three-character versions).
    Friend Shared Sub SheetLayout(sv As FarPoint.Win.Spread.SheetView, name As String, labelWidth As Integer, ParamArray forms As String()())
        Dim r As Integer = 0
        sv.SheetName = name
        sv.RowCount = 600
        sv.ColumnCount = 13
        sv.ColumnHeader.Visible = False
        sv.RowHeader.Visible = False
        sv.Columns.Get(0).Width = labelWidth
        For c As Integer = 1 To 12
            sv.Columns.Get(c).Width = If(c Mod 2 = 1, 20, 90)
        Next
        For Each line As String In forms.SelectMany(Function(x) x)
            Dim s As String = line
            If s.StartsWith("{") Then
                If name < s.Substring(1, 3) OrElse name > s.Substring(5, 3) Then Continue For
                s = s.Substring(9)
            End If
            Dim f() As String = s.Split("|"c)
            If f.Length = 1 OrElse (f.Length = 2 AndAlso f(0) = "") Then
                sv.AddSpanCell(r, 0, 1, 13)
                sv.Cells(r, 0).Value = If(f.Length = 2, f(1), s.Substring(1))
                If s.StartsWith("!") Then
                    sv.Cells(r, 0).Font = New System.Drawing.Font("돋움", 14, System.Drawing.FontStyle.Bold)
                    sv.Cells(r, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
                    sv.Rows(r).Height = 32
                ElseIf s.StartsWith("#") Then
                    sv.Cells(r, 0).Font = New System.Drawing.Font("돋움", 10, System.Drawing.FontStyle.Bold)
                End If
            ElseIf f.Length = 2 Then
                sv.Cells(r, 0).Value = f(1)
                sv.AddSpanCell(r, 1, 1, 12)
                sv.Cells(r, 1).Tag = f(0)
                If f(0).EndsWith("사인") Then sv.Rows(r).Height = 40
            Else
                sv.Cells(r, 0).Value = f(1)
                Dim texts As New List(Of String)
                For i As Integer = 2 To f.Length - 1
                    Dim k As Integer = f(i).IndexOfAny(New Char() {"."c, ":"c})
                    Dim rest As String = f(i).Substring(k + 1)
                    texts.Add(If(f(i)(k) = "."c, f(i).Substring(0, k) & ". " & rest, If(rest = "", f(i).Substring(0, k), rest)))
                Next
                Dim longest As Integer = texts.Max(Function(t) t.Length)
                Dim perRow As Integer = If(longest <= 9, 6, If(longest <= 18, 3, If(longest <= 27, 2, 1)))
                For i As Integer = 0 To texts.Count - 1
                    If i > 0 AndAlso i Mod perRow = 0 Then r += 1
                    Dim col As Integer = 1 + (i Mod perRow) * (12 \ perRow)
                    sv.Cells(r, col).Value = "□"
                    sv.Cells(r, col).Tag = f(0) & f(i + 2).Substring(0, f(i + 2).IndexOfAny(New Char() {"."c, ":"c}))
                    sv.Cells(r, col).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
                    If perRow < 6 Then sv.AddSpanCell(r, col + 1, 1, 12 \ perRow - 1)
                    sv.Cells(r, col + 1).Value = texts(i)
                Next
            End If
            r += 1
        Next
        sv.RowCount = r
    End Sub

    ' The evaluation form, tagged as DataSetting writes it.
    Private Shared ReadOnly EvalForm As String() = {
        "!환 자 평 가 표",
        "차트번호|차트번호", "병실|병실", "작성일|작성일",
        "#A. 일반사항",
        "환자성명|1. 환자성명", "주민등록번호|2. 주민등록번호", "입원일|3. 입원일", "요양개시일|4. 요양개시일",
        "A5_|5. 평가구분|1.입원시|2.계속입원중|3.이전 환자평가표를 적용",
        "A6|6. 작성일(입원평가)",
        "A7_|7. 입원 직전에 주로 살던 곳|1.집에 거주(재가장기요양서비스/가정간호/방문간호를 받으면서)|2.집에 거주(재가장기요양서비스/가정간호/방문간호를 받지 않으면서)|3.요양시설/그룹홈|4.급성기병원|5.요양병원|6.정신병원/정신시설|7.기타",
        "A8_|8. 교육수준|1.무학|2.초졸(퇴)|3.중졸(퇴)|4.고졸(퇴)|5.대졸(퇴)이상|6.확인불가",
        "A9_H|9. 혈압 수축기(mmHg)", "A9_L|    이완기(mmHg)",
        "|10. 건강생활습관(입원시만 기재)",
        "A10a_|a. 담배를 피우는지 여부|0.아니오|1.예",
        "A10b_|b. 술을 자주 마시는지 여부|0.아니오|1.예",
        "A10c_|c. 운동(주4일 이상, 30분 이상) 여부|0.아니오|1.예",
        "A10d_|d. 식사(하루 세끼) 챙겨먹는지 여부|0.아니오|1.예",
        "A11_|11. 장기요양등급 및 신청|1.해당없음|2.미신청|3.신청중|4.신청하였으나 인정 못 받음|5.등급 내 자|6.등급 외 자",
        "|12. 장기요양등급 및 이용서비스",
        "A12a_|a. 등급|1.1등급|2.2등급|3.3등급|4.4~5등급|5.인지지원등급|6.확인 불가",
        "A12b_|b. 이용서비스|1.주.야간보호|2.방문요양|3.방문간호|4.방문목욕|5.단기보호|6.복지용구 구입 및 대여|7.시설입소|8.기타",
        "A13_|13. 장기요양서비스 이용의향|0.아니오|1.예",
        "|14. 사회환경 선별조사(지난 1년 동안의 상황)",
        "A14a_|a. 응답거부|0.아니오|1.예",
        "A14b_|b. 식사준비, 간병 등 도움 줄 사람이 없음|0.아니오|1.예",
        "A14c_|c. 공과금 미납으로 서비스 중단 고지|0.아니오|1.예",
        "A14d_|d. 거주할 집이 없어 노숙을 한 적이 있음|0.아니오|1.예",
        "A14e_|e. 병원비, 월세 등 비용 지불이 어려움|0.아니오|1.예",
        "A14f_|f. 교통수단 부족으로 외출이 어려움|0.아니오|1.예",
        "A14g_|g. 먹을 것이 없거나 학대 등 긴급한 도움 필요|0.아니오|1.예",
        "#B. 의식상태",
        "B1_|1. 혼수|0.아니오|1.예",
        "B2_|2. 섬망|0.섬망 증상이 전혀 나타나지 않음|1.섬망 증상이 있으나, 지난 7일 이전에 발생함|2.섬망 증상이 있으나, 지난 7일 이내에 발생하였거나 악화되고 있음",
        "#C. 인지기능",
        "C1_|1. 단기기억력|0.정상|1.이상 있음|2.확인 불가",
        "C2_|2. 의사결정을 할 수 있는 인식기술|0.스스로 일관성 있고 합리적인 의사결정을 함|1.새로운 상황에서만 의사결정의 어려움 있음|2.인식기술이 다소 손상됨|3.인식기술이 심하게 손상됨",
        "C3_|3. 이해시키는 능력|0.이해시킴|1.대부분 이해시킴|2.가끔 이해시킴|3.거의/전혀 이해시키지 못함",
        "C4_|4. 말로 의사표현을 할 수 있음|0.아니오|1.예",
        "|5. 행동심리증상의 빈도(해당칸에 '√' 표시)",
        "C5a_|a. 망상|0.없음|1.가끔|2.자주|3.매우자주", "C5b_|b. 환각|0.없음|1.가끔|2.자주|3.매우자주",
        "C5c_|c. 초조/공격성|0.없음|1.가끔|2.자주|3.매우자주", "C5d_|d. 우울/낙담|0.없음|1.가끔|2.자주|3.매우자주",
        "C5e_|e. 불안|0.없음|1.가끔|2.자주|3.매우자주", "C5f_|f. 들뜬 기분/다행감|0.없음|1.가끔|2.자주|3.매우자주",
        "C5g_|g. 무감동/무관심|0.없음|1.가끔|2.자주|3.매우자주", "C5h_|h. 탈억제|0.없음|1.가끔|2.자주|3.매우자주",
        "C5i_|i. 과민/불안정|0.없음|1.가끔|2.자주|3.매우자주", "C5j_|j. 이상 운동증상 또는 반복적 행동|0.없음|1.가끔|2.자주|3.매우자주",
        "C5k_|k. 수면/야간행동|0.없음|1.가끔|2.자주|3.매우자주", "C5l_|l. 식욕/식습관의 변화|0.없음|1.가끔|2.자주|3.매우자주",
        "C5m_|m. 케어에 대한 저항|0.없음|1.가끔|2.자주|3.매우자주", "C5n_|n. 배회|0.없음|1.가끔|2.자주|3.매우자주",
        "|6. K-MMSE(또는 MMSE-K) 검사",
        "C6a_|a. 지난 6개월 이내 검사실시 여부|0.아니오|1.예",
        "C6b_1|b-1. 점수(점)", "C6b_2|b-2. 검사일",
        "|7. 치매척도 검사",
        "C7a_|a. CDR 검사실시 여부|0.아니오|1.예",
        "C7b_1|b-1. 점수(점)", "C7b_2|b-2. 검사일",
        "C7c_|c. GDS 검사실시 여부|0.아니오|1.예",
        "C7d_1|d-1. 점수(점)", "C7d_2|d-2. 검사일",
        "#D. 신체기능",
        "|■ 일상생활수행능력(ADL)(해당칸에 '√' 표시)",
        "D1_|1. 옷벗고 입기|0.완전자립|1.감독필요|2.약간의도움|3.상당한도움|4.전적인도움|8.행위발생안함",
        "D2_|2. 세수하기|0.완전자립|1.감독필요|2.약간의도움|3.상당한도움|4.전적인도움|8.행위발생안함",
        "D3_|3. 양치질하기|0.완전자립|1.감독필요|2.약간의도움|3.상당한도움|4.전적인도움|8.행위발생안함",
        "D4_|4. 목욕하기|0.완전자립|1.감독필요|2.약간의도움|3.상당한도움|4.전적인도움|8.행위발생안함",
        "D5_|5. 식사하기|0.완전자립|1.감독필요|2.약간의도움|3.상당한도움|4.전적인도움|8.행위발생안함",
        "D6_|6. 체위변경하기|0.완전자립|1.감독필요|2.약간의도움|3.상당한도움|4.전적인도움|8.행위발생안함",
        "D7_|7. 일어나 앉기|0.완전자립|1.감독필요|2.약간의도움|3.상당한도움|4.전적인도움|8.행위발생안함",
        "D8_|8. 옮겨앉기|0.완전자립|1.감독필요|2.약간의도움|3.상당한도움|4.전적인도움|8.행위발생안함",
        "D9_|9. 방밖으로 나오기|0.완전자립|1.감독필요|2.약간의도움|3.상당한도움|4.전적인도움|8.행위발생안함",
        "D10_|10. 화장실 사용하기|0.완전자립|1.감독필요|2.약간의도움|3.상당한도움|4.전적인도움|8.행위발생안함",
        "D11_|11. 와상상태 여부|0.아니오|1.예",
        "#E. 배설기능",
        "E1_|1. 대변조절 상태|0.조절할 수 있음|1.가끔 실금함|2.자주 실금함|3.조절 못함",
        "E2_|2. 소변조절 상태|0.조절할 수 있음|1.가끔 실금함|2.자주 실금함|3.조절 못함",
        "E3_|3. 배변조절 기구 및 프로그램|a.일정하게 짜여진 배뇨계획|b.방광 훈련 프로그램|c.규칙적 도뇨|d.외부(콘돔형) 카테터|e.패드, 팬티형 기저귀|f.인공루|g.유치도뇨관 삽입|h.해당사항 없음",
        "{090-091}E3g_1|g-1. 유치도뇨관 삽입/교체일자",
        "{092-092}E3_g_1_1|g-1-1. 삽입일자", "{092-092}E3_g_1_2|g-1-2. 제거일자",
        "{092-092}E3_g_2_1|g-2-1. 삽입일자", "{092-092}E3_g_2_2|g-2-2. 제거일자",
        "{092-092}E3_g_3_1|g-3-1. 삽입일자", "{092-092}E3_g_3_2|g-3-2. 제거일자",
        "{092-092}E3_g_4_1|g-4-1. 삽입일자", "{092-092}E3_g_4_2|g-4-2. 제거일자",
        "{092-092}E3_g_5_1|g-5-1. 삽입일자", "{092-092}E3_g_5_2|g-5-2. 제거일자",
        "{092-092}E3_g_6_1|g-6-1. 삽입일자", "{092-092}E3_g_6_2|g-6-2. 제거일자",
        "{092-092}E3_g_7_1|g-7-1. 삽입일자", "{092-092}E3_g_7_2|g-7-2. 제거일자",
        "{092-092}E3_g_8_1|g-8-1. 삽입일자", "{092-092}E3_g_8_2|g-8-2. 제거일자",
        "{092-092}E3_g_9_1|g-9-1. 삽입일자", "{092-092}E3_g_9_2|g-9-2. 제거일자",
        "{092-092}E3_g_10_1|g-10-1. 삽입일자", "{092-092}E3_g_10_2|g-10-2. 제거일자",
        "{092-092}E3_g_11|g-11. 삽입기간(g-1 ~ g-10 제외)",
        "{090-090}E4_|4. 배뇨일지 작성여부|0.아니오|1.예",
        "{091-092}E4a_|4. a. 배뇨일지 작성여부|0.아니오|1.예",
        "{091-092}E4_b|    b. 배뇨일지 작성일수",
        "#F. 질병진단",
        "F1_|1. 질병(해당 항목에 모두 체크)|a.당뇨|b.고혈압|c.요로감염|d.말초혈관질환|e.하지마비|f.사지마비|g.편마비|h.뇌성마비|i.뇌혈관질환|j.파킨슨병(G20)|k.척수손상|l.중증근무력증 및 기타 근신경 장애(G70)|m.근육의 원발성 장애(G71)|n.다발경화증(G35)|o.헌팅톤병(G10)|p.유전성 운동실조(G11)|q.척수성 근육위축 및 관련 증후군(G12)|r.달리 분류된 질환에서의 일차적으로 중추신경계통에 영향을 주는 전신 위축(G13)|s.진행성 핵상안근마비[스틸-리차드슨-올스제위스키](G23.1)|t.중추 신경계통의 비정형바이러스 감염(A81)|u.아급성 괴사성 뇌병증[리이 증후군](G31.81)|v.후천성 면역결핍증(B20~B24,Z21)|w.치매|x.고지혈증|y.심부전|z.만성폐색성폐질환|aa.천식|ab.해당없음",
        "|(1) 당뇨: 혈당검사",
        "F1a1a_|a. 혈당검사 매일 실시 여부|0.아니오|1.예",
        "F1a1b_1|b-1. 공복시 혈당(mg/dl)", "F1a1b_2|b-2. 식후2시간 혈당(mg/dl)",
        "|(2) 당뇨: 헤모글로빈A1c(HbA1c) 검사",
        "F1a2a_|a. 최근 3개월 이내 검사 실시 여부|0.아니오|1.예",
        "F1a2b_1|b-1. HbA1c(%)", "F1a2b_2|b-2. 검사일",
        "F2_|2. 영양관련 장애(해당 항목에 모두 체크)|a.콰시오르코르(E40)|b.영양성 소모증(E41)|c.소모성 콰시오르코르(E42)|d.상세불명의 중증 단백질-에너지 영양실조(E43)|e.중등도 및 경도의 단백질-에너지 영양실조(E44)|f.단백질-에너지 영양실조로 인한 발육지연(E45)|g.상세불명의 단백질-에너지 영양실조(E46)|h.해당사항 없음",
        "#G. 건강상태",
        "{090-090}G1_|1. 문제 상황(해당 항목에 모두 체크)|a.열|b.탈수|c.구토|d.체내출혈|e.수술3개월 이내 루 관리|f.출혈.감염 등의 문제로 인한 루 관리|g.해당사항없음",
        "{091-092}G1_|1. 문제 상황(해당 항목에 모두 체크)|a.열|b.탈수|c.구토|d.수술3개월 이내 루 관리|e.출혈.감염 등의 문제로 인한 루 관리|f.해당사항없음",
        "G1a1|a-1. 체온(℃)",
        "G1a2_|a-2. 발열 원인을 찾는 검사와 처치 시행 여부|0.아니오|1.예",
        "{091-092}G1a_3|a-3. 발열일수",
        "|2. 통증",
        "G2a_|a. 통증 발생 빈도|0.통증 없음|1.통증은 있으나 매일은 아님|2.매일 통증이 있음",
        "G2b_1|b. 통증 강도 (1) 시각 통증(VAS) 등급", "G2b_2|    (2) 숫자 통증(NRS) 등급", "G2b_3|    (3) 얼굴 통증(FPS) 등급",
        "{090-090}G2c_|c. 통증 치료 여부|0.아니오|1.예",
        "{091-092}G2c1_|c. (1) 통증관련 치료|0.아니오|1.예",
        "{091-092}G2c2_|    (2) 암성통증 치료|0.아니오|1.예",
        "|3. 낙상여부",
        "G3a_|a. 지난 30일 이내에 낙상|0.아니오|1.예|2.확인불가",
        "G3b_|b. 지난 31일에서 180일 사이에 낙상|0.아니오|1.예|2.확인불가",
        "G4_|4. 말기질환|0.아니오|1.예",
        "#H. 영양상태",
        "H1_|1. 물이나 음식을 삼키기가 어렵습니까?|0.아니오|1.예",
        "H21a_|2-1. 체중 a. 체중 측정여부|0.아니오|1.예",
        "H21b_1|b-1. 체중(kg)", "H21b_2|b-2. 측정일",
        "H22_|2-2. 체중감소가 있습니까?|0.아니오|1.예|2.확인불가",
        "H23a_|2-3. 키 a. 키 측정여부|0.아니오|1.예",
        "H23b_1|b-1. 키(cm)", "H23b_2|b-2. 측정일",
        "H3a_|3. 영양섭취 방법 a. 정맥영양|0.아니오|1.예",
        "{090-090}H3b_|b. 경관영양|0.아니오|1.예",
        "{091-092}H3b1_|b-1. 경관영양 실시여부|0.아니오|1.예",
        "{091-092}H3b_2|b-2. 경관영양 실시일수",
        "|4. 정맥 또는 경관을 통한 섭취(1일 평균)",
        "H4a_|a. 섭취한 칼로리의 비율|0.없음|1.1~25%|2.26~50%|3.51~75%|4.76~100%",
        "H4b_|b. 섭취한 수분량|0.없음|1.1~500ml|2.501~1000ml|3.1001~1500ml|4.1501~2000ml|5.2001ml이상",
        "#I. 피부상태",
        "|1. 피부궤양 수(없는 경우 0)",
        "I1a_1|욕창(압박성 궤양) 1단계", "I1a_2|욕창(압박성 궤양) 2단계", "I1a_3|욕창(압박성 궤양) 3단계", "I1a_4|욕창(압박성 궤양) 4단계",
        "I1b_1|울혈성 또는 허혈성 궤양 등 1단계", "I1b_2|울혈성 또는 허혈성 궤양 등 2단계", "I1b_3|울혈성 또는 허혈성 궤양 등 3단계", "I1b_4|울혈성 또는 허혈성 궤양 등 4단계",
        "I2a_|2. 새로 발생한 욕창 a. 발생 여부|0.없음|1.있음",
        "I2b|b. 발생일",
        "I3_|3. 지난 1년 사이의 욕창 과거력|0.없음|1.있음|2.확인불가",
        "I4_|4. 피부의 기타문제(해당 항목에 모두 체크)|a.2도 이상의 화상|b.개방성 피부병변|c.수술 창상|d.발의 감염|e.해당사항 없음",
        "I5_|5. 피부문제에 대한 처치(해당 항목에 모두 체크)|a.압력을 줄여주는 도구 사용|b.체위변경|c.피부문제를 해결하기 위한 영양공급|d.피부궤양(욕창 및 울혈성궤양 등) 드레싱|e.피부궤양(욕창 및 울혈성궤양 등) 이외의 드레싱|f.수술창상 치료",
        "{090-090}I5_||g.해당사항 없음",
        "{091-092}I5_||g.화상관련 처치|h.해당사항 없음",
        "I5d_|☞ d. 드레싱 부위|1.발|2.발 이외",
        "I5e_|☞ e. 드레싱 부위|1.발|2.발 이외",
        "#J. 투약",
        "J1_|1. 인슐린 주사제 투여|0.투여되지 않았거나, 투여되었지만 매일은 아님|1.매일 1회 투여됨|2.매일 2회 이상 투여됨",
        "J2_|2. 행동심리증상에 대한 약물 치료 여부|0.아니오|1.예",
        "J3_|3. 치매관련 약제 투여 여부|0.아니오|1.예",
        "J4_|4. 복용한 의약품 수(지난 7일 동안 매일)|0.없음|1.5개 미만|2.5개 ~ 9개|3.10개 ~ 14개|4.15개 이상",
        "#K. 특수처치 및 전문재활치료",
        "K1_|1. 특수처치(해당 항목에 모두 체크)|a.정맥주사에 의한 투약|b.배뇨관련 루 관리|c.배변관련 루 관리|d.영양관련 루 관리|e.산소요법|f.하기도 증기흡입 치료|g.흡인|h.기관절개관 관리",
        "{090-090}K1_||i.수혈|j.인공호흡기|k.중심정맥영양|l.해당사항 없음",
        "{091-092}K1_||i.인공호흡기|j.중심정맥영양|k.해당사항 없음",
        "{091-092}K1a_1|a-1. 정맥주사 투약일수",
        "K1e_1|e-1. (산소투여 전) 산소포화도", "K1e_2|e-2. 산소 투여 일수",
        "{090-090}K1j_|☞ j. 인공호흡기|1.개인용|2.병원용",
        "{091-092}K1i_|☞ i. 인공호흡기|1.개인용|2.병원용",
        "K2|2. 지난 7일 동안 전문재활치료를 실시한 날 수",
        "#평가자",
        "의사|의사", "의사사인|의사 서명", "간호사|간호사", "간호사사인|간호사 서명"}
End Class
End Namespace
