Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userSpread_패혈증점검표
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
        userSpread_환자평가표.SheetLayout(Me.FpSpread1_Sheet1, "패혈증점검표", 520, CheckForm)
        '
        'userSpread_패혈증점검표
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FpSpread1)
        Me.Name = "userSpread_패혈증점검표"
        Me.Size = New System.Drawing.Size(1100, 600)
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    ' The printed checklist, tagged as DataSetting writes it.
    Private Shared ReadOnly CheckForm As String() = {
        "!패혈증 환자에 대한 점검표",
        "차트번호|차트번호", "병실|병실", "환자명|환자명", "입원일|입원일", "시작일|시작일", "진단일|진단일",
        "|'패혈증'으로 청구할 수 있는 패혈증의 진단기준은 다음 1 또는 2에 해당하는 경우로 한다.",
        "#- 다 음 -",
        "DQ1_|1. 혈액내 균 혹은 균 독소가 증명된 경우|1:유|0:무",
        "|2. 감염으로 인한 전신염증반응으로서 다음 ⑴~⑷의 항목 중에서 2가지 이상이 있는 경우",
        "DQ21_|⑴. 체온 > 38℃ 또는 < 36℃|1:유|0:무",
        "DQ22_|⑵. 심박동수 > 90/분|1:유|0:무",
        "DQ23_|⑶. 호흡수 > 24회/분 또는 이산화탄소분압 < 32mmHg|1:유|0:무",
        "DQ24_|⑷. 백혈구수 > 12,000㎣ 또는 < 4,000㎣ 또는 Immature(Band) Neutrophils > 10%|1:유|0:무",
        "|평가 구분|의사:|간호사:",
        "평가자|평가자"}
End Class
End Namespace
