Namespace dalnoRen
Partial Public Class frmWardNtpr
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    'Rows 0-53 are the fixed slots ntprDisplay writes; each of the 15 days takes four columns.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.pnlWardNtpr = New DevComponents.DotNetBar.PanelEx()
        Me.sprWardNtpr = New FarPoint.Win.Spread.FpSpread()
        Me.sprWardNtpr_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.pnlWardNtpr.SuspendLayout()
        CType(Me.sprWardNtpr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprWardNtpr_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlWardNtpr
        '
        Me.pnlWardNtpr.Controls.Add(Me.sprWardNtpr)
        Me.pnlWardNtpr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlWardNtpr.Location = New System.Drawing.Point(0, 0)
        Me.pnlWardNtpr.Name = "pnlWardNtpr"
        Me.pnlWardNtpr.Size = New System.Drawing.Size(797, 562)
        Me.pnlWardNtpr.TabIndex = 0
        '
        'sprWardNtpr
        '
        Me.sprWardNtpr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprWardNtpr.Location = New System.Drawing.Point(0, 0)
        Me.sprWardNtpr.Name = "sprWardNtpr"
        Me.sprWardNtpr.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprWardNtpr_Sheet1})
        Me.sprWardNtpr.Size = New System.Drawing.Size(797, 562)
        Me.sprWardNtpr.TabIndex = 0
        '
        'sprWardNtpr_Sheet1
        '
        Me.sprWardNtpr_Sheet1.Reset()
        Me.sprWardNtpr_Sheet1.SheetName = "Sheet1"
        Me.sprWardNtpr_Sheet1.ColumnCount = 60
        Me.sprWardNtpr_Sheet1.RowCount = 54
        Me.sprWardNtpr_Sheet1.ColumnHeader.Visible = False
        Me.sprWardNtpr_Sheet1.RowHeader.Columns.Get(0).Width = 110.0!
        Dim rowLabels As String() = {"일자", "입원기간", "혈압(수축기)", "혈압(이완기)", "맥박", "호흡", "체온", "측정시간", "혈당시간", "혈당",
            "인슐린시간", "인슐린", "인슐린량", "■ 섭취량", "경구", "비경구", "총섭취량", "■ 배설량", "소변", "대변",
            "대변횟수", "배액", "총배설량", "수액1", "수액2", "수액3", "혼합1", "혼합2", "혼합3", "■ 식사/경관/경관영양",
            "아침", "점심", "저녁", "■ 심폐소생술", "시작/종료", "■ 산소", "유지/중단", "산소", "■ 인공기도", "유지/제거",
            "■ EKG", "시작/종료", "SpO2", "기관삽관", "L-tube", "C-line", "Foley", "ER 1", "ER 2", "ER 3",
            "ER 4", "간호서명 1", "간호서명 2", "간호서명 3"}
        For r As Integer = 0 To rowLabels.Length - 1
            Me.sprWardNtpr_Sheet1.Rows.Get(r).Label = rowLabels(r)
        Next
        For c As Integer = 0 To 59
            Me.sprWardNtpr_Sheet1.Columns.Get(c).Width = 40.0!
            Me.sprWardNtpr_Sheet1.Columns.Get(c).Locked = True
            Me.sprWardNtpr_Sheet1.Columns.Get(c).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Next
        For d As Integer = 0 To 14
            ' The date and the admission term fill the whole four-column day block.
            Me.sprWardNtpr_Sheet1.Cells.Get(0, d * 4).ColumnSpan = 4
            Me.sprWardNtpr_Sheet1.Cells.Get(1, d * 4).ColumnSpan = 4
        Next
        '
        'frmWardNtpr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(797, 562)
        Me.Controls.Add(Me.pnlWardNtpr)
        Me.Name = "frmWardNtpr"
        Me.Text = "임상관찰"
        Me.pnlWardNtpr.ResumeLayout(False)
        CType(Me.sprWardNtpr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprWardNtpr_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
