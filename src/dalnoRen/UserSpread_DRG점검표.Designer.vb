Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserSpread_DRG점검표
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FpSpread1 = New FarPoint.Win.Spread.FpSpread()
        Me.FpSpread1_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.FpSpread1_Sheet2 = New FarPoint.Win.Spread.SheetView()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FpSpread1
        '
        Me.FpSpread1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FpSpread1.Location = New System.Drawing.Point(0, 0)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpread1_Sheet1, Me.FpSpread1_Sheet2})
        Me.FpSpread1.Size = New System.Drawing.Size(1100, 600)
        Me.FpSpread1.TabIndex = 0
        '
        'FpSpread1_Sheet1: sheet 0, filled by DataSetting
        '
        Me.FpSpread1_Sheet1.Reset()
        userSpread_환자평가표.SheetLayout(Me.FpSpread1_Sheet1, "DRG점검표", 480, DrgForm1, DrgForm324, DrgForm3, DrgFormEnd)
        '
        'FpSpread1_Sheet2: sheet 1, filled by DataSetting20230301 (stays from 20230301: no 3.2.4, adds 4.1 and 4.2)
        '
        Me.FpSpread1_Sheet2.Reset()
        userSpread_환자평가표.SheetLayout(Me.FpSpread1_Sheet2, "DRG점검표20230301", 480, DrgForm1, DrgForm3, DrgForm4, DrgFormEnd)
        '
        'UserSpread_DRG점검표
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FpSpread1)
        Me.Name = "UserSpread_DRG점검표"
        Me.Size = New System.Drawing.Size(1100, 600)
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    ' The printed checklist in parts, tagged as DataSetting and DataSetting20230301 write them.
    Private Shared ReadOnly DrgForm1 As String() = {
        "!의료의 질 향상을 위한 점검표",
        "환자명|환자명", "주민등록번호|주민등록번호", "입원일|입원일", "퇴원일|퇴원일", "수술일|수술일(DRG 수술기준)",
        "주진단|주진단", "기타진단1|기타진단 1.", "기타진단2|기타진단 2.", "기타진단3|기타진단 3.",
        "#1. 수술 전 진료의 점검 사항",
        "1.1_|1.1. 수술 전 검사 시행여부|0:미시행|1:시행",
        "1.1.|    시행한 경우|1.전신마취 전|2.척추마취 전|3.기타 국소마취 전",
        "#2. 입원 중 진료의 점검 사항",
        "|2.1. 입원중에 일어난 사고",
        "2.1.1_|1) 불의의 병원 내 물리적 사고(낙상 등)|0:없음|1:있음",
        "2.1.2_|2) 수혈사고 혹은 수혈부작용|0:없음|1:있음",
        "2.1.3_|3) 투약사고 혹은 약물부작용|0:없음|1:있음",
        "2.1.4_|4) 마취사고 혹은 마취부작용|0:없음|1:있음",
        "2.1.4_내용|    있는 경우",
        "2.2_|2.2. 감염증|0:없음|1:있음",
        "2.3_|2.3. 수술 합병증 및 부작용|0:없음|1:있음",
        "2.3_내용|    있는 경우",
        "2.4_|2.4. 합병증 치료를 위한 수술 및 처치|0:없음|1:있음",
        "#3. 퇴원 전 진료의 점검 사항",
        "3.1_|3.1. 퇴원의 유형(정상퇴원여부)|0:정상|1:이상",
        "3.1.|    이상인 경우|1.의학적 권고에 반하는 퇴원|2.타 의료기관으로의 응급전원|3.타 의료기관으로의 기타전원|4.사망",
        "|3.2. 퇴원시 환자 상태의 안전성(퇴원 전 24시간 이내)",
        "3.2.1_|1) 혈압: SBP(<85 or >180mmHg), DBP(<50 or >110mmHg)|0:없음|1:있음",
        "3.2.2_|2) 맥박: 50회/min 이하(β-blocker 투여시 45회/min) 또는 120회/min 이상|0:없음|1:있음",
        "3.2.3_|3) 체온: 측정방법 불문하고 38.3℃ 이상|0:없음|1:있음"}
    Private Shared ReadOnly DrgForm324 As String() = {"3.2.4_|4) 통증|0:없음|1:있음"}
    Private Shared ReadOnly DrgForm3 As String() = {
        "3.2.5_|5) 수술부위출혈|0:없음|1:있음",
        "3.2.6_|6) 수술부위감염|0:없음|1:있음"}
    Private Shared ReadOnly DrgForm4 As String() = {
        "#4. 안과계 질병군(비급여렌즈 사용 수정체 수술) 수술 전 진료의 점검 사항",
        "|4.1. 수정체 혼탁의 정도(수술한 눈만 기재)",
        "4.1_R_T|    우안: 있는 경우", "4.1_R_R|    우안: 없는 경우",
        "4.1_L_T|    좌안: 있는 경우", "4.1_L_R|    좌안: 없는 경우",
        "4.2_|4.2. 주 증상의 일상생활수행능력에 대한 영향|0:없음|1:있음",
        "4.2_R|    있는 경우"}
    Private Shared ReadOnly DrgFormEnd As String() = {"작성자|작성자"}
End Class
End Namespace
