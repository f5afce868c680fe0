Namespace dalnoRen
Partial Public Class frmAnalysisProgram
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.btnUpdate = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.Spread = New FarPoint.Win.Spread.FpSpread()
        Me.spr_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Panel1.SuspendLayout()
        CType(Me.Spread, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabelX1)
        Me.Panel1.Controls.Add(Me.btnUpdate)
        Me.Panel1.Controls.Add(Me.btnExit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(780, 35)
        Me.Panel1.TabIndex = 0
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(8, 6)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(500, 23)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "장기요양 분석 결과 - 확인이 필요한 항목"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(620, 3)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 28)
        Me.btnUpdate.TabIndex = 1
        Me.btnUpdate.Text = "수정"
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Location = New System.Drawing.Point(700, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 28)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "종료"
        '
        'Spread
        '
        Me.Spread.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Spread.Location = New System.Drawing.Point(0, 35)
        Me.Spread.Name = "Spread"
        Me.Spread.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr_Sheet1})
        Me.Spread.Size = New System.Drawing.Size(780, 565)
        Me.Spread.TabIndex = 3
        SetAnalysisSheet(Me.spr_Sheet1)
        '
        'frmAnalysisProgram
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 600)
        Me.Controls.Add(Me.Spread)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmAnalysisProgram"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "장기요양 분석"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Spread, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    ' One section per check code: "code|title|kind:tag:label|..". The title row is tagged
    ' S_<code> and its first cell <code>; a blank row tagged E_<code> ends the section. Kinds:
    ' Y 예/아니오 combo, N number (locked until the code opens it), C check box, V value shown,
    ' R/W four cells tagged <tag>1..<tag>4 (R shown, W editable), H a locked combo of the answers
    ' "code. text;.." after the label. "D" is the ADL grid (S_D..E_D).
    Private Shared ReadOnly AnalysisSections As String() = {
        "C5_0001|C5 항목이 있는데 ADL에 '전적인 도움(4)' 항목이 있습니다. 아래 ADL을 확인하세요.",
        "D11_0001|와상상태(D11)인데 ADL에 '독립(0)' 항목이 있습니다. 아래 ADL을 확인하세요.",
        "D1_11_0001|ADL 10번 점수가 9번 점수보다 낮습니다.",
        "D1_11_0002|ADL 10번 점수가 7번 점수보다 낮습니다.",
        "D1_11_0003|ADL 10번 점수가 6번 점수보다 낮습니다.",
        "D1_11_0004|ADL 9번 점수가 7번 점수보다 낮습니다.",
        "D1_11_0005|ADL 9번 점수가 6번 점수보다 낮습니다.",
        "D1_11_0006|ADL 7번 점수가 6번 점수보다 낮습니다.",
        "D1_11_0007|ADL 4번 점수가 1번 점수보다 낮습니다.",
        "D1_11_0008|ADL 4번 점수가 2번 점수보다 낮습니다.",
        "D1_11_0009|ADL 4번 점수가 3번 점수보다 낮습니다.",
        "D1_11_0010|ADL 1번 점수가 5번 점수보다 낮습니다.",
        "D1_11_0011|ADL 2번 점수가 5번 점수보다 낮습니다.",
        "D1_11_0012|ADL 3번 점수가 5번 점수보다 낮습니다.",
        "B1_0002|혼수(B1) 환자인데 ADL이 모두 '전적인 도움(4)'은 아닙니다. 아래 ADL을 확인하세요.",
        "D",
        "B1_0001|혼수(B1) 환자입니다. 와상상태 여부를 확인하세요.|Y:B1_0001_와상상태:와상상태",
        "B1_0003|혼수(B1) 환자입니다. 영양 공급 방법을 확인하세요.|Y:B1_0003_정맥영양:정맥영양|Y:B1_0003_경관영양:경관영양|N:B1_0003_경관영양일수:경관영양 일수|Y:B1_0003_정맥주사:정맥주사|H:B1_0003_칼로리:칼로리:0. 없음;1. 1~25%;2. 26~50%;3. 51~75%;4. 76~100%|H:B1_0003_수분량:수분량:0. 없음;1. 1~500ml;2. 501~1000ml;3. 1001~1500ml;4. 1501~2000ml;5. 2001ml이상",
        "B1_0004|혼수(B1) 환자입니다. 연하장애 여부를 확인하세요.|Y:B1_0004_연하장애:연하장애",
        "K1_0001|인식기술이 심하게 손상되었는지 확인하세요.|Y:K1_0001_인식기술심하게손상:인식기술 심하게 손상",
        "K1_0002|의사를 거의 전혀 이해시키지 못하는지 확인하세요.|Y:K1_0002_거의전혀이해시키지못함:거의 전혀 이해시키지 못함",
        "E3_0001|방광훈련프로그램과 배뇨관련 루 관리가 함께 있습니다.|Y:E3_0001_배뇨관련루관리:배뇨관련 루 관리",
        "E3_0002|배뇨계획·방광훈련·규칙적 도뇨가 있는데 배뇨일지가 없습니다.|Y:E3_0002_배뇨일지작성여부:배뇨일지 작성여부|N:E3_0002_배뇨일지작성일수:배뇨일지 작성일수",
        "E4_0001|배뇨일지가 있는데 배뇨계획·방광훈련·규칙적 도뇨가 없습니다.|C:E4_0001_일정하게짜여진배뇨계획:일정하게 짜여진 배뇨계획|C:E4_0001_방광훈련프로그램:방광훈련프로그램|C:E4_0001_규칙적도뇨:규칙적 도뇨",
        "C6a_0001|인지기능검사 25점 이하입니다. 단기기억력 이상 여부를 확인하세요.|Y:C6a_0001_단기기억력이상:단기기억력 이상",
        "C6a_0002_0|인지기능검사 25점입니다. 의사결정 인식기술을 확인하세요.|Y:C6a_0002_0_합리적의사결정:합리적 의사결정",
        "C6a_0002_1|인지기능검사 16~24점입니다. 의사결정 인식기술을 확인하세요.|Y:C6a_0002_1_인식기술새로운상황의사결정어려움:새로운 상황에서 의사결정 어려움",
        "C6a_0002_2|인지기능검사 11~15점입니다. 의사결정 인식기술을 확인하세요.|Y:C6a_0002_2_인식기술다소손상됨:인식기술 다소 손상됨",
        "C6a_0002_3|인지기능검사 10점 이하입니다. 의사결정 인식기술을 확인하세요.|Y:C6a_0002_3_인식기술심하게손상됨:인식기술 심하게 손상됨",
        "C6a_0003|인지기능검사 19점 이하입니다. 의사소통을 확인하세요.|Y:C6a_0003_거의전혀이해시키지못함:거의 전혀 이해시키지 못함",
        "C6a_0004|인지기능검사 19점 이하인데 방광훈련프로그램이 있습니다.|Y:C6a_0004_방광훈련프로그램:방광훈련프로그램",
        "F1_0001|하지마비 환자인데 방광훈련프로그램이 있습니다.|Y:F1_0001_방광훈련프로그램:방광훈련프로그램",
        "H3_0001|정맥영양 또는 경관영양 환자입니다. 연하장애 여부를 확인하세요.|Y:H3_0001_연하장애:연하장애",
        "M_I1_0001|전월에 있던 욕창이 이번 달에 없습니다. 욕창(1~4단계)을 확인하세요.|R:M_I1_0001_p_a:전월 a|R:M_I1_0001_p_b:전월 b|W:M_I1_0001_a:이번 달 a|W:M_I1_0001_b:이번 달 b",
        "M_H22_0001|체중이 전월보다 5% 또는 6개월 전보다 10% 이상 줄었습니다.|Y:M_H22_0001_체중감소여부:체중감소 여부|V:M_H22_0001_현재몸무게:현재 몸무게|V:M_H22_0001_전월몸무게:전월 몸무게|V:M_H22_0001_전월감소비율:전월 대비 감소비율|V:M_H22_0001_6개월전몸무게:6개월 전 몸무게|V:M_H22_0001_6개월전감소비율:6개월 전 대비 감소비율"}

    ' Rows 0-1 hold the patient cells, row 2 a guide line; the sections start at row 3.
    Private Shared Sub SetAnalysisSheet(sheet As FarPoint.Win.Spread.SheetView)
        sheet.Reset()
        sheet.SheetName = "Sheet1"
        sheet.ColumnCount = 8
        sheet.RowCount = 300
        sheet.Columns.Get(0).Width = 250.0!
        For c As Integer = 1 To 7
            sheet.Columns.Get(c).Width = 70.0!
            sheet.Columns.Get(c).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Next
        Dim headTags As String() = {"차트번호", "수진자명", "성/나이", "병동", "작성일자", "입원일자", "시작일자", "ADL점수"}
        For i As Integer = 0 To 7
            sheet.Cells.Get(i \ 4, (i Mod 4) * 2).Value = headTags(i)
            sheet.Cells.Get(i \ 4, (i Mod 4) * 2).BackColor = System.Drawing.Color.Gainsboro
            sheet.Cells.Get(i \ 4, (i Mod 4) * 2 + 1).Tag = headTags(i)
        Next
        sheet.Cells.Get(2, 0).Value = "아래 항목을 확인하여 고친 뒤 [수정]을 누르세요."
        sheet.Cells.Get(2, 0).ColumnSpan = 8
        Dim boldFont As New System.Drawing.Font(System.Windows.Forms.Control.DefaultFont, System.Drawing.FontStyle.Bold)
        Dim yesNo As New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        yesNo.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        yesNo.ItemData = New String() {"0", "1"}
        yesNo.Items = New String() {"아니오", "예"}
        Dim check As New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim number As New FarPoint.Win.Spread.CellType.NumberCellType()
        number.DecimalPlaces = 0
        Dim r As Integer = 3
        For Each section As String In AnalysisSections
            If section = "D" Then
                ' The ADL grid: a header cell per answer (click ticks the whole column), then
                ' items 1 to 10 with one check box per answer 0, 1, 2, 3, 4, 8.
                Dim answers As String() = {"0", "1", "2", "3", "4", "8"}
                Dim answerNames As String() = {"0.독립", "1.감독", "2.제한도움", "3.광범위도움", "4.전적도움", "8.활동없음"}
                sheet.Rows.Get(r).Tag = "S_D"
                sheet.Cells.Get(r, 0).Value = "ADL 항목"
                sheet.Cells.Get(r, 0).Font = boldFont
                For k As Integer = 0 To 5
                    sheet.Cells.Get(r, k + 1).Tag = "D" & answers(k) & "_Header"
                    sheet.Cells.Get(r, k + 1).Value = answerNames(k)
                    sheet.Cells.Get(r, k + 1).BackColor = System.Drawing.Color.Gainsboro
                Next
                For i As Integer = 1 To 10
                    r += 1
                    sheet.Cells.Get(r, 0).Value = "  ADL " & i
                    For k As Integer = 0 To 5
                        sheet.Cells.Get(r, k + 1).Tag = "D" & i & "_" & answers(k)
                        sheet.Cells.Get(r, k + 1).CellType = check
                        sheet.Cells.Get(r, k + 1).Value = False
                        sheet.Cells.Get(r, k + 1).Locked = False
                    Next
                Next
                sheet.Rows.Get(r + 1).Tag = "E_D"
                r += 2
                Continue For
            End If
            Dim parts As String() = section.Split("|"c)
            sheet.Rows.Get(r).Tag = "S_" & parts(0)
            sheet.Cells.Get(r, 0).Tag = parts(0)
            sheet.Cells.Get(r, 0).Value = parts(1)
            sheet.Cells.Get(r, 0).ColumnSpan = 8
            sheet.Cells.Get(r, 0).Font = boldFont
            sheet.Cells.Get(r, 0).BackColor = System.Drawing.Color.LightYellow
            For i As Integer = 2 To parts.Length - 1
                Dim a As String() = parts(i).Split(":"c)
                r += 1
                sheet.Cells.Get(r, 0).Value = "  " & a(2)
                If a(0) = "R" OrElse a(0) = "W" Then
                    For k As Integer = 1 To 4
                        sheet.Cells.Get(r, k).Tag = a(1) & k
                        sheet.Cells.Get(r, k).Locked = (a(0) = "R")
                    Next
                    Continue For
                End If
                With sheet.Cells.Get(r, 1)
                    .Tag = a(1)
                    Select Case a(0)
                        Case "Y"
                            .CellType = yesNo
                            .Value = 0
                            .Locked = False
                        Case "C"
                            .CellType = check
                            .Value = False
                            .Locked = False
                        Case "N"
                            .CellType = number
                            .Locked = True
                        Case "H"
                            Dim answers As New FarPoint.Win.Spread.CellType.ComboBoxCellType()
                            answers.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
                            answers.Items = a(3).Split(";"c)
                            answers.ItemData = answers.Items.Select(Function(t) t.Substring(0, 1)).ToArray()
                            .CellType = answers
                            .Value = 0
                            .Locked = True
                    End Select
                End With
                If a(0) = "V" OrElse a(0) = "H" Then sheet.Cells.Get(r, 1).ColumnSpan = 2
            Next
            sheet.Rows.Get(r + 1).Tag = "E_" & parts(0)
            r += 2
        Next
        sheet.RowCount = r
    End Sub
End Class
End Namespace
