Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userSpread_체내출혈점검표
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
        userSpread_환자평가표.SheetLayout(Me.FpSpread1_Sheet1, "체내출혈점검표", 520, CheckForm)
        '
        'userSpread_체내출혈점검표
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FpSpread1)
        Me.Name = "userSpread_체내출혈점검표"
        Me.Size = New System.Drawing.Size(1100, 600)
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    ' The printed checklist, tagged as DataSetting writes it.
    Private Shared ReadOnly CheckForm As String() = {
        "!체내출혈 환자에 대한 점검표",
        "차트번호|차트번호", "병실|병실", "환자명|환자명", "입원일|입원일", "시작일|시작일", "진단일|진단일",
        "|'체내출혈'로 청구할 수 있는 기준은 다음 1의 소견이 있으면서 2 또는 3을 시행한 경우로 한다.",
        "#- 다 음 -",
        "EQ1_|1. 임상적으로 문제가 되는 체내출혈 소견|1:유|0:무",
        "|      (1) 기관지 출혈(객혈 등)   (2) 위.장관계 출혈(토혈 또는 혈변 등)",
        "|      (3) 비뇨.생식기계 출혈(혈뇨 등)   (4) 기타부위 출혈(경미한 출혈 제외)",
        "EQ2_|2. 지혈을 위한 처치(수혈 등)|1:유|0:무",
        "EQ3_|3. 지혈을 위한 수술(시술 포함)|1:유|0:무",
        "|평가 구분|의사:|간호사:",
        "평가자|평가자"}
End Class
End Namespace
