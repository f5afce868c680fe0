Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmLtcDrgTong
    Inherits DevComponents.DotNetBar.OfficeForm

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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.lblYm = New DevComponents.DotNetBar.LabelX()
        Me.cmbYy = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbMm = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.sprTong = New FarPoint.Win.Spread.FpSpread()
        Me.sprTong_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.sprTong_Sheet2 = New FarPoint.Win.Spread.SheetView()
        Me.pnlTop.SuspendLayout()
        CType(Me.sprTong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprTong_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprTong_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.Controls.Add(Me.btnSearch)
        Me.pnlTop.Controls.Add(Me.cmbMm)
        Me.pnlTop.Controls.Add(Me.cmbYy)
        Me.pnlTop.Controls.Add(Me.lblYm)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(520, 40)
        Me.pnlTop.TabIndex = 0
        '
        'lblYm
        '
        Me.lblYm.Location = New System.Drawing.Point(12, 9)
        Me.lblYm.Name = "lblYm"
        Me.lblYm.Size = New System.Drawing.Size(60, 23)
        Me.lblYm.TabIndex = 0
        Me.lblYm.Text = "시작년월"
        '
        'cmbYy
        '
        Me.cmbYy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYy.Location = New System.Drawing.Point(78, 9)
        Me.cmbYy.Name = "cmbYy"
        Me.cmbYy.Size = New System.Drawing.Size(70, 22)
        Me.cmbYy.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbYy.TabIndex = 1
        '
        'cmbMm
        '
        Me.cmbMm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMm.Location = New System.Drawing.Point(154, 9)
        Me.cmbMm.Name = "cmbMm"
        Me.cmbMm.Size = New System.Drawing.Size(50, 22)
        Me.cmbMm.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbMm.TabIndex = 2
        '
        'btnSearch
        '
        Me.btnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSearch.Location = New System.Drawing.Point(220, 6)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 27)
        Me.btnSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSearch.TabIndex = 3
        Me.btnSearch.Text = "조회"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Location = New System.Drawing.Point(301, 6)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 27)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "닫기"
        '
        'sprTong
        '
        Me.sprTong.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprTong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprTong.Location = New System.Drawing.Point(0, 40)
        Me.sprTong.Name = "sprTong"
        Me.sprTong.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprTong_Sheet1, Me.sprTong_Sheet2})
        Me.sprTong.Size = New System.Drawing.Size(520, 360)
        Me.sprTong.TabIndex = 1
        Me.sprTong.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        '
        'sprTong_Sheet1
        '
        Me.sprTong_Sheet1.Reset()
        Me.sprTong_Sheet1.SheetName = "병동별"
        Me.sprTong_Sheet1.ColumnCount = 5
        Me.sprTong_Sheet1.RowCount = 0
        Me.sprTong_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ReadOnly
        Me.sprTong_Sheet1.Columns.Get(0).Label = "병동"
        Me.sprTong_Sheet1.Columns.Get(0).Width = 120.0!
        Me.sprTong_Sheet1.Columns.Get(1).Label = "환자평가표"
        Me.sprTong_Sheet1.Columns.Get(1).Width = 80.0!
        Me.sprTong_Sheet1.Columns.Get(2).Label = "폐렴점검표"
        Me.sprTong_Sheet1.Columns.Get(2).Width = 80.0!
        Me.sprTong_Sheet1.Columns.Get(3).Label = "패혈증점검표"
        Me.sprTong_Sheet1.Columns.Get(3).Width = 80.0!
        Me.sprTong_Sheet1.Columns.Get(4).Label = "체내출혈점검표"
        Me.sprTong_Sheet1.Columns.Get(4).Width = 90.0!
        '
        'sprTong_Sheet2
        '
        Me.sprTong_Sheet2.Reset()
        Me.sprTong_Sheet2.SheetName = "환자군별"
        Me.sprTong_Sheet2.ColumnCount = 4
        Me.sprTong_Sheet2.RowCount = 0
        Me.sprTong_Sheet2.OperationMode = FarPoint.Win.Spread.OperationMode.ReadOnly
        Me.sprTong_Sheet2.Columns.Get(0).Label = "환자군코드"
        Me.sprTong_Sheet2.Columns.Get(0).Width = 90.0!
        Me.sprTong_Sheet2.Columns.Get(1).Label = "환자군"
        Me.sprTong_Sheet2.Columns.Get(1).Width = 100.0!
        Me.sprTong_Sheet2.Columns.Get(2).Label = "수가명칭"
        Me.sprTong_Sheet2.Columns.Get(2).Width = 180.0!
        Me.sprTong_Sheet2.Columns.Get(3).Label = "환자평가표"
        Me.sprTong_Sheet2.Columns.Get(3).Width = 80.0!
        '
        'FrmLtcDrgTong
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 400)
        Me.Controls.Add(Me.sprTong)
        Me.Controls.Add(Me.pnlTop)
        Me.Name = "FrmLtcDRGTong"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "점검표 통계"
        Me.pnlTop.ResumeLayout(False)
        CType(Me.sprTong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprTong_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprTong_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents lblYm As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbYy As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents cmbMm As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents btnSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents sprTong As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprTong_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprTong_Sheet2 As FarPoint.Win.Spread.SheetView
End Class
End Namespace
