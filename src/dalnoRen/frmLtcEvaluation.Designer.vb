Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLtcEvaluation
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblTitle = New DevComponents.DotNetBar.LabelX()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.YearMonthInput = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.cmbGubun = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
        Me.btnIndicator = New DevComponents.DotNetBar.ButtonX()
        Me.btnExcel = New DevComponents.DotNetBar.ButtonX()
        Me.btnPrint = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.Bar = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_유치도뇨관 = New FarPoint.Win.Spread.SheetView()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.sprList_Sheet2 = New FarPoint.Win.Spread.SheetView()
        Me.sprList_Sheet3 = New FarPoint.Win.Spread.SheetView()
        Me.sprList_Sheet4 = New FarPoint.Win.Spread.SheetView()
        Me.sprList_Sheet5 = New FarPoint.Win.Spread.SheetView()
        Me.sprList_Sheet6 = New FarPoint.Win.Spread.SheetView()
        Me.sprList_Sheet7 = New FarPoint.Win.Spread.SheetView()
        Me.sprList_Sheet8 = New FarPoint.Win.Spread.SheetView()
        Me.sprList_Sheet9 = New FarPoint.Win.Spread.SheetView()
        Me.sprList_Sheet10 = New FarPoint.Win.Spread.SheetView()
        Me.sprList_Sheet11 = New FarPoint.Win.Spread.SheetView()
        Me.sprList_Sheet12 = New FarPoint.Win.Spread.SheetView()
        Me.sprList_Sheet13 = New FarPoint.Win.Spread.SheetView()
        Dim sheets As FarPoint.Win.Spread.SheetView() = {Me.sprList_유치도뇨관, Me.sprList_Sheet1, Me.sprList_Sheet2, Me.sprList_Sheet3, Me.sprList_Sheet4, Me.sprList_Sheet5, Me.sprList_Sheet6, Me.sprList_Sheet7, Me.sprList_Sheet8, Me.sprList_Sheet9, Me.sprList_Sheet10, Me.sprList_Sheet11, Me.sprList_Sheet12, Me.sprList_Sheet13}
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.YearMonthInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1100, 35)
        Me.Panel1.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Font = New System.Drawing.Font(System.Windows.Forms.Control.DefaultFont.FontFamily, 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(1100, 35)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "요양병원 입원급여 적정성 평가"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LabelX1)
        Me.Panel2.Controls.Add(Me.YearMonthInput)
        Me.Panel2.Controls.Add(Me.LabelX21)
        Me.Panel2.Controls.Add(Me.cmbGubun)
        Me.Panel2.Controls.Add(Me.btnSearch)
        Me.Panel2.Controls.Add(Me.btnIndicator)
        Me.Panel2.Controls.Add(Me.btnExcel)
        Me.Panel2.Controls.Add(Me.btnPrint)
        Me.Panel2.Controls.Add(Me.btnExit)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 35)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1100, 35)
        Me.Panel2.TabIndex = 1
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(8, 6)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(55, 23)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "평가년월"
        '
        'YearMonthInput
        '
        Me.YearMonthInput.CustomFormat = "yyyy-MM"
        Me.YearMonthInput.Format = DevComponents.Editors.eDateTimePickerFormat.Custom
        Me.YearMonthInput.Location = New System.Drawing.Point(65, 6)
        Me.YearMonthInput.Name = "YearMonthInput"
        Me.YearMonthInput.Size = New System.Drawing.Size(90, 23)
        Me.YearMonthInput.TabIndex = 1
        '
        'LabelX21
        '
        Me.LabelX21.Location = New System.Drawing.Point(165, 6)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(30, 23)
        Me.LabelX21.TabIndex = 2
        Me.LabelX21.Text = "지표"
        '
        'cmbGubun
        '
        Me.cmbGubun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGubun.Location = New System.Drawing.Point(197, 6)
        Me.cmbGubun.Name = "cmbGubun"
        Me.cmbGubun.Size = New System.Drawing.Size(330, 23)
        Me.cmbGubun.TabIndex = 3
        '
        'btnSearch, btnIndicator, btnExcel, btnPrint, btnExit
        '
        Dim buttons As DevComponents.DotNetBar.ButtonX() = {Me.btnSearch, Me.btnIndicator, Me.btnExcel, Me.btnPrint, Me.btnExit}
        Dim buttonNames As String() = {"btnSearch", "btnIndicator", "btnExcel", "btnPrint", "btnExit"}
        Dim buttonTexts As String() = {"조회", "지표정의", "엑셀", "출력", "종료"}
        For i As Integer = 0 To 4
            buttons(i).Location = New System.Drawing.Point(540 + i * 80, 3)
            buttons(i).Name = buttonNames(i)
            buttons(i).Size = New System.Drawing.Size(75, 28)
            buttons(i).TabIndex = 4 + i
            buttons(i).Text = buttonTexts(i)
        Next
        '
        'Bar
        '
        Me.Bar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar.Location = New System.Drawing.Point(0, 681)
        Me.Bar.Name = "Bar"
        Me.Bar.Size = New System.Drawing.Size(1100, 19)
        Me.Bar.TabIndex = 3
        Me.Bar.Visible = False
        '
        'sprList: one sheet per indicator, its columns tagged with the names the loaders write.
        '
        Me.sprList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList.Location = New System.Drawing.Point(0, 70)
        Me.sprList.Name = "sprList"
        Me.sprList.Sheets.AddRange(sheets)
        Me.sprList.Size = New System.Drawing.Size(1100, 611)
        Me.sprList.TabIndex = 2
        Me.sprList.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Never
        Dim common As String = "|유형|진료실|환자군분류"
        Dim sheetColumns As String() = {
            "유치도뇨관|분자|차트번호|수진자명|시작일자|입원일자|병동|분류|변실금|욕창3단계이상|혼수&전적인도움이상(전체)|하지마비|사지마비|척수손상" & common,
            "치매검사|분자|차트번호|수진자명|시작일자|입원일자|병동|치매|상병|MMSE일자|MMSE점수|CDR일자|CDR점수|GDS일자|GDS점수" & common,
            "체중감소|분자|차트번호|수진자명|입원일자|병동|전월시작일자|전월작성일자|전월측정일자|전월체중|해당월시작일자|해당월작성일자|해당월측정일자|해당월체중|체중감소비율|BMI|체중감소여부" & common,
            "욕창발생|분자|차트번호|수진자명|입원일자|병동|전월시작일자|전월체위변경하기|전월일어나앉기|전월옮겨앉기|전월방밖으로나오기|해당월시작일자|해당월체위변경하기|해당월일어나앉기|해당월옮겨앉기|해당월방밖으로나오기|욕창1단계|욕창2단계|욕창3단계|욕창4단계" & common,
            "욕창개선|분자|차트번호|수진자명|입원일자|병동|전월시작일자|전월욕창1단계|전월욕창2단계|전월욕창3단계|전월욕창4단계|해당월시작일자|해당월욕창1단계|해당월욕창2단계|해당월욕창3단계|해당월욕창4단계|압력도구|체위변경|영양공급|드레싱" & common,
            "통증개선|분자|차트번호|수진자명|입원일자|병동|전월시작일자|전월발생빈도|전월VAS|전월NRS|전월FPS|전월통증강도|해당월시작일자|해당월발생빈도|해당월VAS|해당월NRS|해당월FPS|해당월통증강도" & common,
            "ADL개선|분자|차트번호|수진자명|입원일자|병동|전월시작일자|전월점수합계|전월수가코드|해당월시작일자|해당월점수합계|해당월수가코드" & common,
            "당뇨HbA1c|분자|차트번호|수진자명|시작일자|입원일자|병동|HbA1c검사여부|HbA1c검사일자|HbA1c결과" & common,
            "장기입원|분자|차트번호|수진자명|최초입원일자|입원일자|병동|퇴원일자|입원기간|입원일수|이전입원일수",
            "유치도뇨관요로감염|분자|차트번호|수진자명|시작일자|입원일자|병동|요로감염" & common,
            "DUR점검|차트번호|수진자명|입원일자|병동|퇴원일자|입원기간|DUR점검일수|입원일수",
            "DUR점검_2024|차트번호|수진자명|진료건수|DUR점검건수",
            "항정신성의약품|분자|차트번호|수진자명|시작일자|입원일자|병동|사업|비고|유형|진료실",
            "지역사회복귀율|분자|차트번호|수진자명|입원일자|퇴원일자|퇴원후거주지|퇴원후재입원여부|퇴원후사망여부|퇴원결과"}
        For s As Integer = 0 To sheets.Length - 1
            Dim names As String() = sheetColumns(s).Split("|"c)
            sheets(s).Reset()
            sheets(s).SheetName = names(0)
            sheets(s).ColumnCount = names.Length - 1
            sheets(s).RowCount = 0
            For c As Integer = 1 To names.Length - 1
                With sheets(s).Columns.Get(c - 1)
                    .Label = names(c)
                    .Tag = names(c)
                    .Width = Math.Min(160, Math.Max(40, names(c).Length * 13))
                    .Locked = True
                    .HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
                End With
            Next
        Next
        '
        'frmLtcEvaluation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 700)
        Me.Controls.Add(Me.sprList)
        Me.Controls.Add(Me.Bar)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmLtcEvaluation"
        Me.Text = "요양병원 입원급여 적정성 평가"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.YearMonthInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel2 As Panel
    Friend WithEvents btnSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lblTitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel1 As Panel
    Friend WithEvents YearMonthInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbGubun As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Bar As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents sprList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprList_유치도뇨관 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet2 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet3 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet4 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet5 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet6 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet7 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet8 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet9 As FarPoint.Win.Spread.SheetView
    Friend WithEvents btnIndicator As DevComponents.DotNetBar.ButtonX
    Friend WithEvents sprList_Sheet10 As FarPoint.Win.Spread.SheetView
    Friend WithEvents btnExcel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPrint As DevComponents.DotNetBar.ButtonX
    Friend WithEvents sprList_Sheet11 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet12 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet13 As FarPoint.Win.Spread.SheetView
End Class
End Namespace
