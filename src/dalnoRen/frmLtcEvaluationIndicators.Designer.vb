Namespace dalnoRen
Partial Public Class frmLtcEvaluationIndicators
    Inherits DevComponents.DotNetBar.OfficeForm

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblTitle = New DevComponents.DotNetBar.LabelX()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.cmbGubun = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.sprIndi = New FarPoint.Win.Spread.FpSpread()
        Me.sprIndi_지표5 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_지표6 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_지표7 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_지표8 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_지표9 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_지표10 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_지표11 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_지표12 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_지표15 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_Sheet2 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_Sheet3 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_Sheet4 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_Sheet5 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_Sheet6 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_Sheet7 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_Sheet8 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_Sheet9 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_Sheet10 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_Sheet11 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_Sheet12 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_Sheet13 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_Sheet14 = New FarPoint.Win.Spread.SheetView()
        Me.sprIndi_Sheet15 = New FarPoint.Win.Spread.SheetView()
        Dim sheets As FarPoint.Win.Spread.SheetView() = {Me.sprIndi_지표5, Me.sprIndi_지표6, Me.sprIndi_지표7, Me.sprIndi_지표8, Me.sprIndi_지표9, Me.sprIndi_지표10, Me.sprIndi_지표11, Me.sprIndi_지표12, Me.sprIndi_지표15, Me.sprIndi_Sheet1, Me.sprIndi_Sheet2, Me.sprIndi_Sheet3, Me.sprIndi_Sheet4, Me.sprIndi_Sheet5, Me.sprIndi_Sheet6, Me.sprIndi_Sheet7, Me.sprIndi_Sheet8, Me.sprIndi_Sheet9, Me.sprIndi_Sheet10, Me.sprIndi_Sheet11, Me.sprIndi_Sheet12, Me.sprIndi_Sheet13, Me.sprIndi_Sheet14, Me.sprIndi_Sheet15}
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.sprIndi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 35)
        Me.Panel1.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Font = New System.Drawing.Font(System.Windows.Forms.Control.DefaultFont.FontFamily, 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(900, 35)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "요양병원 입원급여 적정성 평가 세부계획"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LabelX21)
        Me.Panel2.Controls.Add(Me.cmbGubun)
        Me.Panel2.Controls.Add(Me.btnExit)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 35)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(900, 35)
        Me.Panel2.TabIndex = 1
        '
        'LabelX21
        '
        Me.LabelX21.Location = New System.Drawing.Point(8, 6)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(30, 23)
        Me.LabelX21.TabIndex = 0
        Me.LabelX21.Text = "지표"
        '
        'cmbGubun
        '
        Me.cmbGubun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGubun.Location = New System.Drawing.Point(40, 6)
        Me.cmbGubun.Name = "cmbGubun"
        Me.cmbGubun.Size = New System.Drawing.Size(330, 23)
        Me.cmbGubun.TabIndex = 1
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Location = New System.Drawing.Point(820, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 28)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "종료"
        '
        'sprIndi: one sheet of definitions per indicator (and per year version).
        '
        Me.sprIndi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprIndi.Location = New System.Drawing.Point(0, 70)
        Me.sprIndi.Name = "sprIndi"
        Me.sprIndi.Sheets.AddRange(sheets)
        Me.sprIndi.Size = New System.Drawing.Size(900, 330)
        Me.sprIndi.TabIndex = 2
        Me.sprIndi.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Never
        Dim wrapText As New FarPoint.Win.Spread.CellType.TextCellType()
        wrapText.Multiline = True
        wrapText.WordWrap = True
        Dim rowNames As String() = {"지표", "분자", "분모", "비고"}
        For s As Integer = 0 To sheets.Length - 1
            Dim texts As String() = Definitions(s).Split("|"c)
            sheets(s).Reset()
            sheets(s).SheetName = texts(0)
            sheets(s).ColumnCount = 2
            sheets(s).RowCount = 4
            sheets(s).Columns.Get(0).Width = 80.0!
            sheets(s).Columns.Get(0).Locked = True
            sheets(s).Columns.Get(1).Width = 780.0!
            sheets(s).Columns.Get(1).Locked = True
            sheets(s).Columns.Get(1).CellType = wrapText
            For r As Integer = 0 To 3
                sheets(s).Rows.Get(r).Height = 50.0!
                sheets(s).Cells.Get(r, 0).Value = rowNames(r)
                sheets(s).Cells.Get(r, 0).BackColor = System.Drawing.Color.Gainsboro
                sheets(s).Cells.Get(r, 1).Value = texts(r + 1)
            Next
        Next
        '
        'frmLtcEvaluationIndicators
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 400)
        Me.Controls.Add(Me.sprIndi)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmLtcEvaluationIndicators"
        Me.Text = "요양병원 입원급여 적정성 평가 세부계획"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.sprIndi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    ' "sheet name|지표|분자|분모|비고", in the order of the sheets above.
    Private Shared ReadOnly Definitions As String() = {
        "지표5|유치도뇨관이 있는 환자분율|유치도뇨관이 있는 환자 수|해당 월 평가표를 작성한 환자 수 (유형 04·05)|고위험군: 변실금, 욕창 3단계 이상, 혼수 또는 ADL 전체 전적인 도움, 하지마비, 사지마비, 척수손상 중 1개 이상. 나머지는 저위험군.",
        "지표6|치매 환자 중 MMSE검사와 치매척도검사 실시 환자분율|MMSE검사와 치매척도검사(CDR 또는 GDS)를 모두 실시한 환자 수|치매 상병이 있는 환자 수|MMSE는 6개월, CDR·GDS는 12개월 이내 검사를 봅니다.",
        "지표7|전월 비교 5% 이상 체중감소 환자분율|전월보다 체중이 5% 이상 줄어든 환자 수|당월과 전월에 체중을 잰 환자 중 BMI 25 미만인 환자 수|감소율 = (전월 체중 - 당월 체중) / 전월 체중 × 100",
        "지표8|욕창이 새로 생긴 환자분율|전월에 욕창이 없었는데 당월에 욕창(1~4단계)이 생긴 환자 수|체위변경·일어나 앉기·옮겨 앉기·방 밖으로 나오기 중 하나가 3점 이상이고 전월 평가가 있는 환자 수|전월 평가는 같은 입원의 것만 봅니다.",
        "지표9|욕창 개선 환자분율|전월보다 욕창 단계나 개수가 줄고 나빠진 것이 없는 환자 수|전월에 욕창(1~4단계)이 있었던 환자 수|전월 평가는 같은 입원의 것만 봅니다.",
        "지표10|중등도 이상 통증 개선 환자분율|전월보다 통증 빈도나 강도가 줄고 다른 쪽이 나빠지지 않은 환자 수|전월에 통증이 있고 강도가 중등도 이상(VAS·NRS 4 이상 또는 FPS 3 이상)인 환자 수|",
        "지표11|일상생활수행능력 [ADL] 개선 환자분율|전월보다 ADL 점수 합계가 줄어든(좋아진) 환자 수|전월 ADL이 모두 0점은 아닌 환자 수 (의료최고도 제외)|",
        "지표12|당뇨병 환자 중 HbA1c 검사결과 적정범위 환자분율|HbA1c 검사결과가 적정범위인 환자 수|HbA1c 검사를 한 당뇨병 환자 수|",
        "지표15|유치도뇨관 관련 요로감염률|요로감염이 있는 환자 수|유치도뇨관이 있는 환자 수|",
        "지표13|장기입원 [181일 이상] 환자분율|입원일수(앞선 입원 포함)가 181일 이상인 환자 수|평가 기간(반기)에 입원한 환자 수 (의료최고도 제외)|",
        "지표16|의약품안전사용서비스[DUR] 점검률|DUR 점검을 한 날 수의 합|평가 기간(반기)의 입원일수 합|",
        "지표17|항정신성의약품 처방률|항정신성의약품을 처방받은 환자 수|해당 월 입원 환자 수 (유형 04·05)|",
        "지표18|최면.진정의약품 처방률|최면·진정의약품을 처방받은 환자 수|해당 월 입원 환자 수 (유형 04·05)|",
        "지표19|지역사회 복귀율|퇴원 후 자가나 사회복지시설로 가서 다시 입원하지 않은 환자 수|해당 기간 퇴원 환자 수|의료최고도, 퇴원 후 30일 이내 사망, 유형변경 퇴원은 제외합니다.",
        "지표20|욕창 처치를 실시한 환자분율|압력을 줄이는 도구·체위변경·영양공급을 모두 하고, 욕창 2단계 이상이면 드레싱까지 한 환자 수|전월에 욕창(1~4단계)이 있었던 환자 수|",
        "지표6_2021|치매 환자 중 MMSE검사와 치매척도검사 실시 환자분율 (2021년~)|MMSE검사와 치매척도검사(CDR 또는 GDS)를 모두 실시한 환자 수|치매 상병이 있는 환자 수|MMSE는 6개월, CDR·GDS는 12개월 이내 검사를 봅니다.",
        "지표12_2021|당뇨병 환자 중 HbA1c 검사결과 적정범위 환자분율 (2021년~)|HbA1c 검사결과가 적정범위인 환자 수|HbA1c 검사를 한 당뇨병 환자 수|",
        "지표9_2022|피부문제를 통한 욕창 개선 환자분율 (2022년~)|전월보다 욕창 단계나 개수가 줄고 나빠진 것이 없으며, 욕창 처치(압력을 줄이는 도구·체위변경·영양공급·드레싱 중 1개 이상)를 한 환자 수|전월에 욕창(1~4단계)이 있었던 환자 수|",
        "지표5_2024|유치도뇨관이 있는 환자분율 (2024년~)|유치도뇨관을 14일 넘게 유지한 환자 수|해당 월 평가표를 작성한 환자 수 (유형 04·05, 의료최고도 제외)|고위험군·저위험군 구분은 이전과 같습니다.",
        "지표8_2024|욕창이 새로 생긴 환자분율 (2024년~)|전월에 욕창이 없었는데 당월에 욕창이 생긴 환자 수|체위변경·일어나 앉기·옮겨 앉기·방 밖으로 나오기 중 하나가 3점 이상이고 전월 평가가 있는 환자 수|2024년 7월부터 욕창 2~4단계만 봅니다.",
        "지표9_2024|욕창 개선 환자분율 (2024년~)|전월보다 욕창(2~4단계) 단계나 개수가 줄고 나빠진 것이 없는 환자 수|전월에 욕창(2~4단계)이 있었던 환자 수|",
        "지표11_2024|일상생활수행능력 [ADL] 개선 환자분율 (2024년~)|전월보다 ADL 점수 합계가 2점 이상 줄어든 환자 수|전월 ADL이 모두 1점 이하는 아닌 환자 수 (의료최고도·선택입원군 제외)|",
        "지표12_2024|당뇨병 환자 중 HbA1c 검사결과 적정범위 환자분율 (2024년~)|HbA1c 검사결과가 적정범위인 환자 수|HbA1c 검사를 한 당뇨병 환자 수|",
        "지표16_2024|의약품안전사용서비스[DUR] 점검률 (2024년~)|DUR 점검을 1건 이상 한 환자 수|해당 월 진료 환자 수|"}
End Class
End Namespace
