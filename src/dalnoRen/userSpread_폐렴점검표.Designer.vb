Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userSpread_폐렴점검표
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
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FpSpread1
        '
        Me.FpSpread1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FpSpread1.Location = New System.Drawing.Point(0, 0)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpread1_Sheet1})
        Me.FpSpread1.Size = New System.Drawing.Size(1100, 600)
        Me.FpSpread1.TabIndex = 0
        '
        'FpSpread1_Sheet1
        '
        Me.FpSpread1_Sheet1.Reset()
        userSpread_환자평가표.SheetLayout(Me.FpSpread1_Sheet1, "폐렴점검표", 520, CheckForm)
        '
        'userSpread_폐렴점검표
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FpSpread1)
        Me.Name = "userSpread_폐렴점검표"
        Me.Size = New System.Drawing.Size(1100, 600)
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    ' The printed checklist, tagged as DataSetting writes it.
    Private Shared ReadOnly CheckForm As String() = {
        "!폐렴 환자에 대한 점검표",
        "차트번호|차트번호", "병실|병실", "환자명|환자명", "입원일|입원일", "시작일|시작일", "진단일|진단일",
        "|'폐렴'으로 청구할 수 있는 폐렴의 진단기준은 다음 1의 소견이 있으면서 2~6의 항목 중에서 2가지 이상이 있는 경우로 한다.",
        "#- 다 음 -",
        "CQ1_|1. 흉부방사선상 신규 또는 진행성 폐침윤 등의 소견|1:유|0:무",
        "CQ2_|2. 체온 > 38℃(다른 원인에 의한 것이 아닌)|1:유|0:무",
        "CQ3_|3. 백혈구수 > 12,000/㎣ 또는 < 4,000/㎣|1:유|0:무",
        "CQ4_|4. 새로 발생한 화농성 객담 또는 객담양상의 변화, 또는 새로 발생하거나 악화된 기침|1:유|0:무",
        "CQ5_|5. 흉부 진찰소견상 Rale(Crackle)|1:유|0:무",
        "CQ6_|6. 혈액가스 이상(PaO2 < 60mmHg 등)|1:유|0:무",
        "|평가 구분|의사:|간호사:",
        "평가자|평가자"}
End Class
End Namespace
