Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLtcEvaluationList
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
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NamedStyle37 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016Colorful")
        Dim FlatColumnHeaderRenderer37 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim NamedStyle38 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016Colorful")
        Dim FilterBarCellType38 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle39 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016Colorful")
        Dim FlatFilterBarHeaderRenderer38 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim NamedStyle40 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016Colorful")
        Dim FlatColumnFooterRenderer38 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim NamedStyle41 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016Colorful")
        Dim FlatRowHeaderRenderer38 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim NamedStyle42 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016Colorful")
        Dim FlatCornerHeaderRenderer38 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle43 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterFlatOffice2016Colorful")
        Dim FlatCornerFooterRenderer38 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim NamedStyle44 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType38 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim TextCellType37 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType38 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType39 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType40 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType41 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType42 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType43 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType44 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType45 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType46 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType47 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType48 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType49 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType50 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType51 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType52 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType53 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType54 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType55 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType56 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType57 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType58 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType59 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType60 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLtcEvaluationList))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.btnExcel = New DevComponents.DotNetBar.ButtonX()
        Me.btnPrint = New DevComponents.DotNetBar.ButtonX()
        Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
        Me.cmbYear = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.cmbGigan = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.lblTitle = New DevComponents.DotNetBar.LabelX()
        Me.ctms = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.검색기준조회 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.spr = New FarPoint.Win.Spread.FpSpread()
        Me.spr_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.spr_Sheet2 = New FarPoint.Win.Spread.SheetView()
        Me.Panel1.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.cmbGigan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctms.SuspendLayout()
        CType(Me.spr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.StackPanel1)
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1288, 35)
        Me.Panel1.TabIndex = 2
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.btnExit)
        Me.StackPanel1.Controls.Add(Me.btnExcel)
        Me.StackPanel1.Controls.Add(Me.btnPrint)
        Me.StackPanel1.Controls.Add(Me.btnSearch)
        Me.StackPanel1.Controls.Add(Me.cmbYear)
        Me.StackPanel1.Controls.Add(Me.LabelX1)
        Me.StackPanel1.Controls.Add(Me.cmbGigan)
        Me.StackPanel1.Controls.Add(Me.LabelX2)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.StackPanel1.LayoutDirection = DevExpress.Utils.Layout.StackPanelLayoutDirection.RightToLeft
        Me.StackPanel1.Location = New System.Drawing.Point(586, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(702, 35)
        Me.StackPanel1.TabIndex = 6
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnExit.Location = New System.Drawing.Point(626, 3)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 28)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "종료"
        Me.btnExit.TextColor = System.Drawing.Color.White
        '
        'btnExcel
        '
        Me.btnExcel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExcel.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnExcel.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnExcel.Location = New System.Drawing.Point(549, 3)
        Me.btnExcel.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(75, 28)
        Me.btnExcel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExcel.Symbol = Global.Microsoft.VisualBasic.ChrW(61891)
        Me.btnExcel.SymbolSize = 13.0!
        Me.btnExcel.TabIndex = 38
        Me.btnExcel.Text = "엑셀"
        Me.btnExcel.TextColor = System.Drawing.Color.White
        '
        'btnPrint
        '
        Me.btnPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnPrint.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnPrint.Location = New System.Drawing.Point(472, 3)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 28)
        Me.btnPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnPrint.Symbol = Global.Microsoft.VisualBasic.ChrW(61462)
        Me.btnPrint.SymbolSize = 13.0!
        Me.btnPrint.TabIndex = 39
        Me.btnPrint.Text = "출력"
        Me.btnPrint.TextColor = System.Drawing.Color.White
        '
        'btnSearch
        '
        Me.btnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnSearch.Location = New System.Drawing.Point(395, 3)
        Me.btnSearch.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 28)
        Me.btnSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSearch.TabIndex = 6
        Me.btnSearch.Text = "조회"
        Me.btnSearch.TextColor = System.Drawing.Color.White
        '
        'cmbYear
        '
        Me.cmbYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbYear.DisplayMember = "Text"
        Me.cmbYear.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYear.FormattingEnabled = True
        Me.cmbYear.ItemHeight = 17
        Me.cmbYear.Location = New System.Drawing.Point(293, 6)
        Me.cmbYear.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.cmbYear.Name = "cmbYear"
        Me.cmbYear.Size = New System.Drawing.Size(100, 23)
        Me.cmbYear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbYear.TabIndex = 36
        '
        'LabelX1
        '
        Me.LabelX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX1.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX1.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX1.BackgroundStyle.BorderColor = System.Drawing.Color.Gray
        Me.LabelX1.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX1.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX1.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX1.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX1.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX1.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(216, 6)
        Me.LabelX1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(75, 23)
        Me.LabelX1.TabIndex = 35
        Me.LabelX1.Text = "조회년도"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'cmbGigan
        '
        Me.cmbGigan.Location = New System.Drawing.Point(82, 7)
        Me.cmbGigan.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.cmbGigan.Name = "cmbGigan"
        Me.cmbGigan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGigan.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGigan.Size = New System.Drawing.Size(132, 20)
        Me.cmbGigan.TabIndex = 40
        '
        'LabelX2
        '
        Me.LabelX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX2.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX2.BackgroundStyle.BorderColor = System.Drawing.Color.Gray
        Me.LabelX2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX2.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX2.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX2.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(5, 6)
        Me.LabelX2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(75, 23)
        Me.LabelX2.TabIndex = 41
        Me.LabelX2.Text = "조회기간"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblTitle
        '
        '
        '
        '
        Me.lblTitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(552, 35)
        Me.lblTitle.Symbol = Global.Microsoft.VisualBasic.ChrW(61446)
        Me.lblTitle.TabIndex = 7
        Me.lblTitle.Text = "요양병원 입원급여 적정성 평가 - 2020년[2주기 2차]"
        '
        'ctms
        '
        Me.ctms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.검색기준조회})
        Me.ctms.Name = "ctms"
        Me.ctms.Size = New System.Drawing.Size(151, 26)
        '
        '검색기준조회
        '
        Me.검색기준조회.Name = "검색기준조회"
        Me.검색기준조회.Size = New System.Drawing.Size(150, 22)
        Me.검색기준조회.Text = "검색기준 조회"
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX3.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX3.BackgroundStyle.BorderColor = System.Drawing.Color.DodgerBlue
        Me.LabelX3.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX3.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX3.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX3.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX3.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX3.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelX3.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX3.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX3.Location = New System.Drawing.Point(0, 746)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(1288, 39)
        Me.LabelX3.Symbol = Global.Microsoft.VisualBasic.ChrW(61530)
        Me.LabelX3.TabIndex = 4
        Me.LabelX3.Text = "1. 항목을 더블클릭시 세부내역을 조회할 수 있습니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. 우클릭을 하여 평가지표 산출" &
    "식과 세부기준을 확인할 수 있습니다."
        '
        'spr
        '
        Me.spr.AccessibleDescription = "spr, 2주기6차, Row 0, Column 0"
        Me.spr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spr.Location = New System.Drawing.Point(0, 35)
        Me.spr.Name = "spr"
        NamedStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        NamedStyle37.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle37.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnHeaderRenderer37.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer37.BackColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer37.BackColor2 = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer37.ContainSelectBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        FlatColumnHeaderRenderer37.DarkColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer37.Font = Nothing
        FlatColumnHeaderRenderer37.ForeColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer37.GridLineNormalColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        FlatColumnHeaderRenderer37.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatColumnHeaderRenderer37.LightColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer37.Name = Nothing
        FlatColumnHeaderRenderer37.TextRotationAngle = 0R
        FlatColumnHeaderRenderer37.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle37.Renderer = FlatColumnHeaderRenderer37
        NamedStyle37.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        FilterBarCellType38.FormatString = ""
        NamedStyle38.CellType = FilterBarCellType38
        NamedStyle38.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle38.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle38.Renderer = FilterBarCellType38
        NamedStyle38.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        NamedStyle39.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle39.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatFilterBarHeaderRenderer38.BackColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer38.BackColor2 = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer38.DarkColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer38.Font = Nothing
        FlatFilterBarHeaderRenderer38.ForeColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer38.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatFilterBarHeaderRenderer38.LightColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer38.Name = Nothing
        FlatFilterBarHeaderRenderer38.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer38.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle39.Renderer = FlatFilterBarHeaderRenderer38
        NamedStyle39.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        NamedStyle40.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle40.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnFooterRenderer38.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer38.BackColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer38.BackColor2 = System.Drawing.Color.Empty
        FlatColumnFooterRenderer38.ContainSelectBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        FlatColumnFooterRenderer38.DarkColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer38.Font = Nothing
        FlatColumnFooterRenderer38.ForeColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer38.GridLineNormalColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        FlatColumnFooterRenderer38.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatColumnFooterRenderer38.LightColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer38.Name = Nothing
        FlatColumnFooterRenderer38.TextRotationAngle = 0R
        FlatColumnFooterRenderer38.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle40.Renderer = FlatColumnFooterRenderer38
        NamedStyle40.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        NamedStyle41.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle41.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatRowHeaderRenderer38.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer38.BackColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer38.BackColor2 = System.Drawing.Color.Empty
        FlatRowHeaderRenderer38.ContainSelectBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        FlatRowHeaderRenderer38.DarkColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer38.Font = Nothing
        FlatRowHeaderRenderer38.ForeColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer38.GridLineNormalColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        FlatRowHeaderRenderer38.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatRowHeaderRenderer38.LightColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer38.Name = Nothing
        FlatRowHeaderRenderer38.TextRotationAngle = 0R
        FlatRowHeaderRenderer38.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle41.Renderer = FlatRowHeaderRenderer38
        NamedStyle41.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        NamedStyle42.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle42.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatCornerHeaderRenderer38.NormalTriangleColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        NamedStyle42.Renderer = FlatCornerHeaderRenderer38
        NamedStyle42.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        NamedStyle43.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle43.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatCornerFooterRenderer38.NormalTriangleColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        NamedStyle43.Renderer = FlatCornerFooterRenderer38
        NamedStyle43.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle44.BackColor = System.Drawing.Color.Empty
        NamedStyle44.CellType = GeneralCellType38
        NamedStyle44.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle44.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle44.Renderer = GeneralCellType38
        NamedStyle44.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr.PaintSelectionHeader = False
        Me.spr.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr_Sheet1, Me.spr_Sheet2})
        Me.spr.Size = New System.Drawing.Size(1288, 711)
        Me.spr.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016Colorful
        Me.spr.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle37, NamedStyle38, NamedStyle39, NamedStyle40, NamedStyle41, NamedStyle42, NamedStyle43, NamedStyle44})
        Me.spr.TabIndex = 5
        Me.spr.TabStripRatio = 0.32185628742515R
        Me.spr.ActiveSheetIndex = 1
        '
        'spr_Sheet1
        '
        Me.spr_Sheet1.Reset()
        Me.spr_Sheet1.SheetName = "Sheet1"
        ' Formulas and custom names must be loaded with R1C1 reference style
        Me.spr_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr_Sheet1.ColumnCount = 12
        Me.spr_Sheet1.RowCount = 16
        Me.spr_Sheet1.RowHeader.ColumnCount = 3
        Me.spr_Sheet1.ActiveRowIndex = 7
        Me.spr_Sheet1.ActiveSkin = New FarPoint.Win.Spread.SheetSkin("CustomSkin1", System.Drawing.SystemColors.AppWorkspace, System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)), FarPoint.Win.Spread.GridLines.Both, System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(150, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, System.Drawing.Color.Empty, False, False, False, True, True, True, False, True, "HeaderDefault", "HeaderDefault", "HeaderDefault", "DataAreaDefault", "HeaderDefault")
        Me.spr_Sheet1.Cells.Get(11, 0).ColumnSpan = 6
        Me.spr_Sheet1.Cells.Get(11, 9).ColumnSpan = 3
        Me.spr_Sheet1.Cells.Get(14, 0).ColumnSpan = 6
        Me.spr_Sheet1.Cells.Get(14, 9).ColumnSpan = 3
        Me.spr_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.spr_Sheet1.ColumnFooter.DefaultStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.spr_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.White
        Me.spr_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.spr_Sheet1.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.spr_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet1.ColumnFooter.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        Me.spr_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet1.ColumnFooter.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        Me.spr_Sheet1.ColumnFooterSheetCornerHorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        Me.spr_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.spr_Sheet1.ColumnFooterSheetCornerStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.spr_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.White
        Me.spr_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.spr_Sheet1.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.spr_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet1.ColumnFooterSheetCornerVerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "1월"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "2월"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "3월"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "4월"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "5월"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "6월"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "7월"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "8월"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "9월"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "10월"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "11월"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "12월"
        Me.spr_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.spr_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.spr_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.White
        Me.spr_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.spr_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.spr_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet1.ColumnHeader.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        Me.spr_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet1.ColumnHeader.Rows.Get(0).Height = 40.0!
        Me.spr_Sheet1.ColumnHeader.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        TextCellType37.Multiline = True
        Me.spr_Sheet1.Columns.Get(0).CellType = TextCellType37
        Me.spr_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(0).Label = "1월"
        Me.spr_Sheet1.Columns.Get(0).Tag = "1월"
        Me.spr_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(0).Width = 75.0!
        TextCellType38.Multiline = True
        Me.spr_Sheet1.Columns.Get(1).CellType = TextCellType38
        Me.spr_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(1).Label = "2월"
        Me.spr_Sheet1.Columns.Get(1).Tag = "2월"
        Me.spr_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(1).Width = 75.0!
        TextCellType39.Multiline = True
        Me.spr_Sheet1.Columns.Get(2).CellType = TextCellType39
        Me.spr_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(2).Label = "3월"
        Me.spr_Sheet1.Columns.Get(2).Tag = "3월"
        Me.spr_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(2).Width = 75.0!
        TextCellType40.Multiline = True
        Me.spr_Sheet1.Columns.Get(3).CellType = TextCellType40
        Me.spr_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(3).Label = "4월"
        Me.spr_Sheet1.Columns.Get(3).Tag = "4월"
        Me.spr_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(3).Width = 75.0!
        TextCellType41.Multiline = True
        Me.spr_Sheet1.Columns.Get(4).CellType = TextCellType41
        Me.spr_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(4).Label = "5월"
        Me.spr_Sheet1.Columns.Get(4).Tag = "5월"
        Me.spr_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(4).Width = 75.0!
        TextCellType42.Multiline = True
        Me.spr_Sheet1.Columns.Get(5).CellType = TextCellType42
        Me.spr_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(5).Label = "6월"
        Me.spr_Sheet1.Columns.Get(5).Tag = "6월"
        Me.spr_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(5).Width = 75.0!
        TextCellType43.Multiline = True
        Me.spr_Sheet1.Columns.Get(6).CellType = TextCellType43
        Me.spr_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(6).Label = "7월"
        Me.spr_Sheet1.Columns.Get(6).Tag = "7월"
        Me.spr_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(6).Width = 75.0!
        TextCellType44.Multiline = True
        Me.spr_Sheet1.Columns.Get(7).CellType = TextCellType44
        Me.spr_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(7).Label = "8월"
        Me.spr_Sheet1.Columns.Get(7).Tag = "8월"
        Me.spr_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(7).Width = 75.0!
        TextCellType45.Multiline = True
        Me.spr_Sheet1.Columns.Get(8).CellType = TextCellType45
        Me.spr_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(8).Label = "9월"
        Me.spr_Sheet1.Columns.Get(8).Tag = "9월"
        Me.spr_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(8).Width = 75.0!
        TextCellType46.Multiline = True
        Me.spr_Sheet1.Columns.Get(9).CellType = TextCellType46
        Me.spr_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(9).Label = "10월"
        Me.spr_Sheet1.Columns.Get(9).Tag = "10월"
        Me.spr_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(9).Width = 75.0!
        TextCellType47.Multiline = True
        Me.spr_Sheet1.Columns.Get(10).CellType = TextCellType47
        Me.spr_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(10).Label = "11월"
        Me.spr_Sheet1.Columns.Get(10).Tag = "11월"
        Me.spr_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(10).Width = 75.0!
        TextCellType48.Multiline = True
        Me.spr_Sheet1.Columns.Get(11).CellType = TextCellType48
        Me.spr_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(11).Label = "12월"
        Me.spr_Sheet1.Columns.Get(11).Tag = "12월"
        Me.spr_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(11).Width = 75.0!
        Me.spr_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.White
        Me.spr_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.spr_Sheet1.DefaultStyle.Locked = False
        Me.spr_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.spr_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.spr_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarDefaultEnhanced"
        Me.spr_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.spr_Sheet1.FilterBar.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        Me.spr_Sheet1.FilterBar.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        Me.spr_Sheet1.FilterBarHeaderHorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        Me.spr_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.spr_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderDefaultEnhanced"
        Me.spr_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.spr_Sheet1.FilterBarHeaderVerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        Me.spr_Sheet1.GrayAreaBackColor = System.Drawing.SystemColors.AppWorkspace
        Me.spr_Sheet1.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Flat, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        Me.spr_Sheet1.Protect = True
        Me.spr_Sheet1.RowHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.spr_Sheet1.RowHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(0, 0).RowSpan = 3
        Me.spr_Sheet1.RowHeader.Cells.Get(0, 0).Value = " ◎ 유치도뇨관이 있는 환자분율"
        Me.spr_Sheet1.RowHeader.Cells.Get(0, 2).Value = "<전체>"
        Me.spr_Sheet1.RowHeader.Cells.Get(1, 2).Value = "<고위험군>"
        Me.spr_Sheet1.RowHeader.Cells.Get(2, 2).Value = "<저위험군>"
        Me.spr_Sheet1.RowHeader.Cells.Get(3, 0).ColumnSpan = 3
        Me.spr_Sheet1.RowHeader.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(3, 0).Value = " ◎ 치매 환자 중 MMSE검사와 치매척도검사 실시 환자분율"
        Me.spr_Sheet1.RowHeader.Cells.Get(4, 0).ColumnSpan = 3
        Me.spr_Sheet1.RowHeader.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(4, 0).Value = " ◎ 항정신성의약품 처방률"
        Me.spr_Sheet1.RowHeader.Cells.Get(5, 0).ColumnSpan = 3
        Me.spr_Sheet1.RowHeader.Cells.Get(5, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(5, 0).Value = " ◎ 전월 비교 5% 이상 체중감소 환자분율"
        Me.spr_Sheet1.RowHeader.Cells.Get(6, 0).ColumnSpan = 3
        Me.spr_Sheet1.RowHeader.Cells.Get(6, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(6, 0).Value = " ◎ 욕창이 새로 생긴 환자분율"
        Me.spr_Sheet1.RowHeader.Cells.Get(7, 0).ColumnSpan = 3
        Me.spr_Sheet1.RowHeader.Cells.Get(7, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(7, 0).Value = " ◎ 욕창 개선 환자분율"
        Me.spr_Sheet1.RowHeader.Cells.Get(8, 0).ColumnSpan = 3
        Me.spr_Sheet1.RowHeader.Cells.Get(8, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(8, 0).Value = " ◎ 중등도 이상 통증 개선 환자분율"
        Me.spr_Sheet1.RowHeader.Cells.Get(9, 0).ColumnSpan = 3
        Me.spr_Sheet1.RowHeader.Cells.Get(9, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(9, 0).Value = " ◎ 일상생활수행능력 [ADL] 개선 환자분"
        Me.spr_Sheet1.RowHeader.Cells.Get(10, 0).ColumnSpan = 3
        Me.spr_Sheet1.RowHeader.Cells.Get(10, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(10, 0).Value = " ◎ 당뇨병 환자 중 HbA1c 검사결과 적정범위 환자분율"
        Me.spr_Sheet1.RowHeader.Cells.Get(11, 0).ColumnSpan = 3
        Me.spr_Sheet1.RowHeader.Cells.Get(11, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(11, 0).Value = " ◎ 장기입원 [181일 이상] 환자분율"
        Me.spr_Sheet1.RowHeader.Cells.Get(12, 0).ColumnSpan = 3
        Me.spr_Sheet1.RowHeader.Cells.Get(12, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(12, 0).Value = " ◎ 지역사회 복귀율"
        Me.spr_Sheet1.RowHeader.Cells.Get(13, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.RowHeader.Cells.Get(13, 0).RowSpan = 3
        Me.spr_Sheet1.RowHeader.Cells.Get(13, 0).Value = "모니터링" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "지표"
        Me.spr_Sheet1.RowHeader.Cells.Get(13, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.RowHeader.Cells.Get(13, 1).ColumnSpan = 2
        Me.spr_Sheet1.RowHeader.Cells.Get(13, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(13, 1).Value = " ◎ 유치도뇨관 관련 요로감염률"
        Me.spr_Sheet1.RowHeader.Cells.Get(14, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(14, 0).Value = " ◎ 의약품안전사용서비스[DUR] 점검률"
        Me.spr_Sheet1.RowHeader.Cells.Get(14, 1).ColumnSpan = 2
        Me.spr_Sheet1.RowHeader.Cells.Get(14, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(14, 1).Value = " ◎ 의약품안전사용서비스[DUR] 점검률"
        Me.spr_Sheet1.RowHeader.Cells.Get(15, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(15, 1).ColumnSpan = 2
        Me.spr_Sheet1.RowHeader.Cells.Get(15, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet1.RowHeader.Cells.Get(15, 1).Value = " ◎ 최면.진정의약품 처방률"
        Me.spr_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.spr_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet1.RowHeader.Columns.Get(0).Width = 82.0!
        Me.spr_Sheet1.RowHeader.Columns.Get(1).Width = 201.0!
        Me.spr_Sheet1.RowHeader.Columns.Get(2).Width = 84.0!
        Me.spr_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.spr_Sheet1.RowHeader.DefaultStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.spr_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.White
        Me.spr_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.spr_Sheet1.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.spr_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet1.RowHeader.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        Me.spr_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet1.RowHeader.Rows.Get(0).Label = "<전체>"
        Me.spr_Sheet1.RowHeader.Rows.Get(0).Tag = "유치도뇨관_전체"
        Me.spr_Sheet1.RowHeader.Rows.Get(1).Label = "<고위험군>"
        Me.spr_Sheet1.RowHeader.Rows.Get(1).Tag = "유치도뇨관_고위험군"
        Me.spr_Sheet1.RowHeader.Rows.Get(2).Label = "<저위험군>"
        Me.spr_Sheet1.RowHeader.Rows.Get(2).Tag = "유치도뇨관_저위험군"
        Me.spr_Sheet1.RowHeader.Rows.Get(3).Tag = "치매검사"
        Me.spr_Sheet1.RowHeader.Rows.Get(4).Tag = "항정신성의약품"
        Me.spr_Sheet1.RowHeader.Rows.Get(5).Tag = "체중감소"
        Me.spr_Sheet1.RowHeader.Rows.Get(6).Tag = "욕창발생"
        Me.spr_Sheet1.RowHeader.Rows.Get(7).Tag = "욕창개선"
        Me.spr_Sheet1.RowHeader.Rows.Get(8).Tag = "통증개선"
        Me.spr_Sheet1.RowHeader.Rows.Get(9).Tag = "ADL개선"
        Me.spr_Sheet1.RowHeader.Rows.Get(10).Tag = "당뇨HbA1c"
        Me.spr_Sheet1.RowHeader.Rows.Get(11).Tag = "장기입원"
        Me.spr_Sheet1.RowHeader.Rows.Get(12).Tag = "지역사회복귀율"
        Me.spr_Sheet1.RowHeader.Rows.Get(13).Tag = "유치도뇨관요로감염"
        Me.spr_Sheet1.RowHeader.Rows.Get(14).Tag = "DUR점검"
        Me.spr_Sheet1.RowHeader.Rows.Get(15).Tag = "최면진정의약품"
        Me.spr_Sheet1.RowHeader.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        Me.spr_Sheet1.Rows.Get(0).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(0).Label = "<전체>"
        Me.spr_Sheet1.Rows.Get(0).Tag = "유치도뇨관_전체"
        Me.spr_Sheet1.Rows.Get(1).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(1).Label = "<고위험군>"
        Me.spr_Sheet1.Rows.Get(1).Tag = "유치도뇨관_고위험군"
        Me.spr_Sheet1.Rows.Get(2).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(2).Label = "<저위험군>"
        Me.spr_Sheet1.Rows.Get(2).Tag = "유치도뇨관_저위험군"
        Me.spr_Sheet1.Rows.Get(3).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(3).Tag = "치매검사"
        Me.spr_Sheet1.Rows.Get(4).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(4).Tag = "항정신성의약품"
        Me.spr_Sheet1.Rows.Get(5).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(5).Tag = "체중감소"
        Me.spr_Sheet1.Rows.Get(6).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(6).Tag = "욕창발생"
        Me.spr_Sheet1.Rows.Get(7).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(7).Tag = "욕창개선"
        Me.spr_Sheet1.Rows.Get(8).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(8).Tag = "통증개선"
        Me.spr_Sheet1.Rows.Get(9).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(9).Tag = "ADL개선"
        Me.spr_Sheet1.Rows.Get(10).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(10).Tag = "당뇨HbA1c"
        Me.spr_Sheet1.Rows.Get(11).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(11).Tag = "장기입원"
        Me.spr_Sheet1.Rows.Get(12).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(12).Tag = "지역사회복귀율"
        Me.spr_Sheet1.Rows.Get(13).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(13).Tag = "유치도뇨관요로감염"
        Me.spr_Sheet1.Rows.Get(14).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(14).Tag = "DUR점검"
        Me.spr_Sheet1.Rows.Get(15).Height = 43.0!
        Me.spr_Sheet1.Rows.Get(15).Tag = "최면진정의약품"
        Me.spr_Sheet1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.spr_Sheet1.SelectionForeColor = System.Drawing.Color.White
        Me.spr_Sheet1.SheetCornerHorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        Me.spr_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.spr_Sheet1.SheetCornerStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.spr_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.White
        Me.spr_Sheet1.SheetCornerStyle.Locked = False
        Me.spr_Sheet1.SheetCornerStyle.Parent = "HeaderDefault"
        Me.spr_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet1.SheetCornerVerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        Me.spr_Sheet1.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Flat, System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer)))
        ' Note:  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'spr_Sheet2
        '
        Me.spr_Sheet2.Reset()
        Me.spr_Sheet2.SheetName = "2주기6차"
        ' Formulas and custom names must be loaded with R1C1 reference style
        Me.spr_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr_Sheet2.ColumnCount = 12
        Me.spr_Sheet2.RowCount = 15
        Me.spr_Sheet2.RowHeader.ColumnCount = 5
        Me.spr_Sheet2.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.spr_Sheet2.Cells.Get(3, 0).ColumnSpan = 6
        Me.spr_Sheet2.Cells.Get(3, 6).ColumnSpan = 6
        Me.spr_Sheet2.Cells.Get(10, 0).ColumnSpan = 6
        Me.spr_Sheet2.Cells.Get(10, 6).ColumnSpan = 6
        Me.spr_Sheet2.Cells.Get(11, 0).ColumnSpan = 6
        Me.spr_Sheet2.Cells.Get(11, 6).ColumnSpan = 6
        Me.spr_Sheet2.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet2.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.spr_Sheet2.ColumnFooter.DefaultStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.spr_Sheet2.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.White
        Me.spr_Sheet2.ColumnFooter.DefaultStyle.Locked = False
        Me.spr_Sheet2.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016Colorful"
        Me.spr_Sheet2.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet2.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet2.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.spr_Sheet2.ColumnFooterSheetCornerStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.spr_Sheet2.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.White
        Me.spr_Sheet2.ColumnFooterSheetCornerStyle.Locked = False
        Me.spr_Sheet2.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016Colorful"
        Me.spr_Sheet2.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet2.ColumnHeader.Cells.Get(0, 0).Value = "1월"
        Me.spr_Sheet2.ColumnHeader.Cells.Get(0, 1).Value = "2월"
        Me.spr_Sheet2.ColumnHeader.Cells.Get(0, 2).Value = "3월"
        Me.spr_Sheet2.ColumnHeader.Cells.Get(0, 3).Value = "4월"
        Me.spr_Sheet2.ColumnHeader.Cells.Get(0, 4).Value = "5월"
        Me.spr_Sheet2.ColumnHeader.Cells.Get(0, 5).Value = "6월"
        Me.spr_Sheet2.ColumnHeader.Cells.Get(0, 6).Value = "7월"
        Me.spr_Sheet2.ColumnHeader.Cells.Get(0, 7).Value = "8월"
        Me.spr_Sheet2.ColumnHeader.Cells.Get(0, 8).Value = "9월"
        Me.spr_Sheet2.ColumnHeader.Cells.Get(0, 9).Value = "10월"
        Me.spr_Sheet2.ColumnHeader.Cells.Get(0, 10).Value = "11월"
        Me.spr_Sheet2.ColumnHeader.Cells.Get(0, 11).Value = "12월"
        Me.spr_Sheet2.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet2.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.spr_Sheet2.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.spr_Sheet2.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.White
        Me.spr_Sheet2.ColumnHeader.DefaultStyle.Locked = False
        Me.spr_Sheet2.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016Colorful"
        Me.spr_Sheet2.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet2.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet2.ColumnHeader.Rows.Get(0).Height = 41.0!
        TextCellType49.Multiline = True
        Me.spr_Sheet2.Columns.Get(0).CellType = TextCellType49
        Me.spr_Sheet2.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet2.Columns.Get(0).Label = "1월"
        Me.spr_Sheet2.Columns.Get(0).Tag = "1월"
        Me.spr_Sheet2.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet2.Columns.Get(0).Width = 75.0!
        TextCellType50.Multiline = True
        Me.spr_Sheet2.Columns.Get(1).CellType = TextCellType50
        Me.spr_Sheet2.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet2.Columns.Get(1).Label = "2월"
        Me.spr_Sheet2.Columns.Get(1).Tag = "2월"
        Me.spr_Sheet2.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet2.Columns.Get(1).Width = 75.0!
        TextCellType51.Multiline = True
        Me.spr_Sheet2.Columns.Get(2).CellType = TextCellType51
        Me.spr_Sheet2.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet2.Columns.Get(2).Label = "3월"
        Me.spr_Sheet2.Columns.Get(2).Tag = "3월"
        Me.spr_Sheet2.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet2.Columns.Get(2).Width = 75.0!
        TextCellType52.Multiline = True
        Me.spr_Sheet2.Columns.Get(3).CellType = TextCellType52
        Me.spr_Sheet2.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet2.Columns.Get(3).Label = "4월"
        Me.spr_Sheet2.Columns.Get(3).Tag = "4월"
        Me.spr_Sheet2.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet2.Columns.Get(3).Width = 75.0!
        TextCellType53.Multiline = True
        Me.spr_Sheet2.Columns.Get(4).CellType = TextCellType53
        Me.spr_Sheet2.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet2.Columns.Get(4).Label = "5월"
        Me.spr_Sheet2.Columns.Get(4).Tag = "5월"
        Me.spr_Sheet2.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet2.Columns.Get(4).Width = 75.0!
        TextCellType54.Multiline = True
        Me.spr_Sheet2.Columns.Get(5).CellType = TextCellType54
        Me.spr_Sheet2.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet2.Columns.Get(5).Label = "6월"
        Me.spr_Sheet2.Columns.Get(5).Tag = "6월"
        Me.spr_Sheet2.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet2.Columns.Get(5).Width = 75.0!
        TextCellType55.Multiline = True
        Me.spr_Sheet2.Columns.Get(6).CellType = TextCellType55
        Me.spr_Sheet2.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet2.Columns.Get(6).Label = "7월"
        Me.spr_Sheet2.Columns.Get(6).Tag = "7월"
        Me.spr_Sheet2.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet2.Columns.Get(6).Width = 75.0!
        TextCellType56.Multiline = True
        Me.spr_Sheet2.Columns.Get(7).CellType = TextCellType56
        Me.spr_Sheet2.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet2.Columns.Get(7).Label = "8월"
        Me.spr_Sheet2.Columns.Get(7).Tag = "8월"
        Me.spr_Sheet2.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet2.Columns.Get(7).Width = 75.0!
        TextCellType57.Multiline = True
        Me.spr_Sheet2.Columns.Get(8).CellType = TextCellType57
        Me.spr_Sheet2.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet2.Columns.Get(8).Label = "9월"
        Me.spr_Sheet2.Columns.Get(8).Tag = "9월"
        Me.spr_Sheet2.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet2.Columns.Get(8).Width = 75.0!
        TextCellType58.Multiline = True
        Me.spr_Sheet2.Columns.Get(9).CellType = TextCellType58
        Me.spr_Sheet2.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet2.Columns.Get(9).Label = "10월"
        Me.spr_Sheet2.Columns.Get(9).Tag = "10월"
        Me.spr_Sheet2.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet2.Columns.Get(9).Width = 75.0!
        TextCellType59.Multiline = True
        Me.spr_Sheet2.Columns.Get(10).CellType = TextCellType59
        Me.spr_Sheet2.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet2.Columns.Get(10).Label = "11월"
        Me.spr_Sheet2.Columns.Get(10).Tag = "11월"
        Me.spr_Sheet2.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet2.Columns.Get(10).Width = 75.0!
        TextCellType60.Multiline = True
        Me.spr_Sheet2.Columns.Get(11).CellType = TextCellType60
        Me.spr_Sheet2.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet2.Columns.Get(11).Label = "12월"
        Me.spr_Sheet2.Columns.Get(11).Tag = "12월"
        Me.spr_Sheet2.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet2.Columns.Get(11).Width = 75.0!
        Me.spr_Sheet2.DefaultStyle.BackColor = System.Drawing.Color.White
        Me.spr_Sheet2.DefaultStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.spr_Sheet2.DefaultStyle.Locked = False
        Me.spr_Sheet2.DefaultStyle.Parent = "DataAreaDefault"
        Me.spr_Sheet2.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_Sheet2.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_Sheet2.FilterBar.DefaultStyle.Locked = False
        Me.spr_Sheet2.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016Colorful"
        Me.spr_Sheet2.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.spr_Sheet2.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_Sheet2.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_Sheet2.FilterBarHeaderStyle.Locked = False
        Me.spr_Sheet2.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016Colorful"
        Me.spr_Sheet2.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.spr_Sheet2.Protect = True
        Me.spr_Sheet2.RowHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr_Sheet2.RowHeader.Cells.Get(0, 0).RowSpan = 12
        Me.spr_Sheet2.RowHeader.Cells.Get(0, 0).Value = "진료영역"
        Me.spr_Sheet2.RowHeader.Cells.Get(0, 1).RowSpan = 6
        Me.spr_Sheet2.RowHeader.Cells.Get(0, 1).Value = "과정"
        Me.spr_Sheet2.RowHeader.Cells.Get(0, 2).ColumnSpan = 2
        Me.spr_Sheet2.RowHeader.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(0, 2).RowSpan = 3
        Me.spr_Sheet2.RowHeader.Cells.Get(0, 2).Value = "◎ 유치도뇨관이 있는 환자분율"
        Me.spr_Sheet2.RowHeader.Cells.Get(0, 4).Value = "전체"
        Me.spr_Sheet2.RowHeader.Cells.Get(1, 4).Value = "고위험군"
        Me.spr_Sheet2.RowHeader.Cells.Get(2, 4).Value = "저위험군"
        Me.spr_Sheet2.RowHeader.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(3, 2).ColumnSpan = 3
        Me.spr_Sheet2.RowHeader.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(3, 2).Value = "◎ 항정신성의약품 처방률"
        Me.spr_Sheet2.RowHeader.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(4, 2).ColumnSpan = 3
        Me.spr_Sheet2.RowHeader.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(4, 2).Value = "◎ 의약품안전사용서비스[DUR] 점검률"
        Me.spr_Sheet2.RowHeader.Cells.Get(5, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(5, 2).ColumnSpan = 3
        Me.spr_Sheet2.RowHeader.Cells.Get(5, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(5, 2).Value = "◎ 욕창 처치를 실시한 환자분율"
        Me.spr_Sheet2.RowHeader.Cells.Get(6, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(6, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr_Sheet2.RowHeader.Cells.Get(6, 1).RowSpan = 6
        Me.spr_Sheet2.RowHeader.Cells.Get(6, 1).Value = "결과"
        Me.spr_Sheet2.RowHeader.Cells.Get(6, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(6, 2).RowSpan = 2
        Me.spr_Sheet2.RowHeader.Cells.Get(6, 2).Value = "◎ 욕창 관리 환자분율"
        Me.spr_Sheet2.RowHeader.Cells.Get(6, 3).ColumnSpan = 2
        Me.spr_Sheet2.RowHeader.Cells.Get(6, 3).Value = "욕창이 새로생긴 환자분율"
        Me.spr_Sheet2.RowHeader.Cells.Get(7, 3).ColumnSpan = 2
        Me.spr_Sheet2.RowHeader.Cells.Get(7, 3).Value = "욕창 개선 환자분율"
        Me.spr_Sheet2.RowHeader.Cells.Get(8, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(8, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(8, 2).ColumnSpan = 3
        Me.spr_Sheet2.RowHeader.Cells.Get(8, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(8, 2).Value = "◎ 일상생활수행능력(ADL) 개선 환자분율"
        Me.spr_Sheet2.RowHeader.Cells.Get(9, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(9, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(9, 2).ColumnSpan = 3
        Me.spr_Sheet2.RowHeader.Cells.Get(9, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(9, 2).Value = "◎ 당뇨병 환자 중 HbA1c 검사결과 적정범위            환자분율"
        Me.spr_Sheet2.RowHeader.Cells.Get(10, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(10, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(10, 2).ColumnSpan = 3
        Me.spr_Sheet2.RowHeader.Cells.Get(10, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(10, 2).Value = "◎ 장기입원 [181일 이상] 환자분율"
        Me.spr_Sheet2.RowHeader.Cells.Get(11, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(11, 2).ColumnSpan = 3
        Me.spr_Sheet2.RowHeader.Cells.Get(11, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(11, 2).Value = "◎ 지역사회 복귀율"
        Me.spr_Sheet2.RowHeader.Cells.Get(12, 0).ColumnSpan = 2
        Me.spr_Sheet2.RowHeader.Cells.Get(12, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr_Sheet2.RowHeader.Cells.Get(12, 0).RowSpan = 3
        Me.spr_Sheet2.RowHeader.Cells.Get(12, 0).Value = "모니  터링"
        Me.spr_Sheet2.RowHeader.Cells.Get(12, 2).ColumnSpan = 3
        Me.spr_Sheet2.RowHeader.Cells.Get(12, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(12, 2).Value = "◎ 유치도뇨관 관련 요로감염률"
        Me.spr_Sheet2.RowHeader.Cells.Get(13, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(13, 2).ColumnSpan = 3
        Me.spr_Sheet2.RowHeader.Cells.Get(13, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(13, 2).Value = "◎ 중증도 이상 통증 개선 환자분율"
        Me.spr_Sheet2.RowHeader.Cells.Get(14, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet2.RowHeader.Cells.Get(14, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet2.RowHeader.Cells.Get(14, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(14, 2).ColumnSpan = 3
        Me.spr_Sheet2.RowHeader.Cells.Get(14, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr_Sheet2.RowHeader.Cells.Get(14, 2).Value = "◎ 최면.진정의약품 처방률"
        Me.spr_Sheet2.RowHeader.Columns.Default.Resizable = False
        Me.spr_Sheet2.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet2.RowHeader.Columns.Get(0).Width = 22.0!
        Me.spr_Sheet2.RowHeader.Columns.Get(1).Width = 32.0!
        Me.spr_Sheet2.RowHeader.Columns.Get(2).Width = 146.0!
        Me.spr_Sheet2.RowHeader.Columns.Get(3).Width = 98.0!
        Me.spr_Sheet2.RowHeader.Columns.Get(4).Width = 67.0!
        Me.spr_Sheet2.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.spr_Sheet2.RowHeader.DefaultStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.spr_Sheet2.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.White
        Me.spr_Sheet2.RowHeader.DefaultStyle.Locked = False
        Me.spr_Sheet2.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016Colorful"
        Me.spr_Sheet2.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet2.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.spr_Sheet2.RowHeader.Rows.Get(0).Label = "전체"
        Me.spr_Sheet2.RowHeader.Rows.Get(0).Tag = "유치도뇨관_전체"
        Me.spr_Sheet2.RowHeader.Rows.Get(1).Label = "고위험군"
        Me.spr_Sheet2.RowHeader.Rows.Get(1).Tag = "유치도뇨관_고위험군"
        Me.spr_Sheet2.RowHeader.Rows.Get(2).Label = "저위험군"
        Me.spr_Sheet2.RowHeader.Rows.Get(2).Tag = "유치도뇨관_저위험군"
        Me.spr_Sheet2.RowHeader.Rows.Get(3).Tag = "항정신성의약품"
        Me.spr_Sheet2.RowHeader.Rows.Get(4).Tag = "DUR점검"
        Me.spr_Sheet2.RowHeader.Rows.Get(5).Tag = "욕창처치"
        Me.spr_Sheet2.RowHeader.Rows.Get(6).Tag = "욕창발생"
        Me.spr_Sheet2.RowHeader.Rows.Get(7).Tag = "욕창개선"
        Me.spr_Sheet2.RowHeader.Rows.Get(8).Tag = "ADL개선"
        Me.spr_Sheet2.RowHeader.Rows.Get(9).Tag = "당뇨HbA1c"
        Me.spr_Sheet2.RowHeader.Rows.Get(10).Tag = "장기입원"
        Me.spr_Sheet2.RowHeader.Rows.Get(11).Tag = "지역사회복귀율"
        Me.spr_Sheet2.RowHeader.Rows.Get(12).Tag = "유치도뇨관요로감염"
        Me.spr_Sheet2.RowHeader.Rows.Get(13).Tag = "통증개선"
        Me.spr_Sheet2.RowHeader.Rows.Get(14).Tag = "최면진정의약품"
        Me.spr_Sheet2.Rows.Get(0).Height = 43.0!
        Me.spr_Sheet2.Rows.Get(0).Label = "전체"
        Me.spr_Sheet2.Rows.Get(0).Tag = "유치도뇨관_전체"
        Me.spr_Sheet2.Rows.Get(1).Height = 43.0!
        Me.spr_Sheet2.Rows.Get(1).Label = "고위험군"
        Me.spr_Sheet2.Rows.Get(1).Tag = "유치도뇨관_고위험군"
        Me.spr_Sheet2.Rows.Get(2).Height = 43.0!
        Me.spr_Sheet2.Rows.Get(2).Label = "저위험군"
        Me.spr_Sheet2.Rows.Get(2).Tag = "유치도뇨관_저위험군"
        Me.spr_Sheet2.Rows.Get(3).Height = 43.0!
        Me.spr_Sheet2.Rows.Get(3).Tag = "항정신성의약품"
        Me.spr_Sheet2.Rows.Get(4).Height = 43.0!
        Me.spr_Sheet2.Rows.Get(4).Tag = "DUR점검"
        Me.spr_Sheet2.Rows.Get(5).Height = 43.0!
        Me.spr_Sheet2.Rows.Get(5).Tag = "욕창처치"
        Me.spr_Sheet2.Rows.Get(6).Height = 43.0!
        Me.spr_Sheet2.Rows.Get(6).Tag = "욕창발생"
        Me.spr_Sheet2.Rows.Get(7).Height = 43.0!
        Me.spr_Sheet2.Rows.Get(7).Tag = "욕창개선"
        Me.spr_Sheet2.Rows.Get(8).Height = 43.0!
        Me.spr_Sheet2.Rows.Get(8).Tag = "ADL개선"
        Me.spr_Sheet2.Rows.Get(9).Height = 43.0!
        Me.spr_Sheet2.Rows.Get(9).Tag = "당뇨HbA1c"
        Me.spr_Sheet2.Rows.Get(10).Height = 43.0!
        Me.spr_Sheet2.Rows.Get(10).Tag = "장기입원"
        Me.spr_Sheet2.Rows.Get(11).Height = 43.0!
        Me.spr_Sheet2.Rows.Get(11).Tag = "지역사회복귀율"
        Me.spr_Sheet2.Rows.Get(12).Height = 43.0!
        Me.spr_Sheet2.Rows.Get(12).Tag = "유치도뇨관요로감염"
        Me.spr_Sheet2.Rows.Get(13).Height = 43.0!
        Me.spr_Sheet2.Rows.Get(13).Tag = "통증개선"
        Me.spr_Sheet2.Rows.Get(14).Height = 43.0!
        Me.spr_Sheet2.Rows.Get(14).Tag = "최면진정의약품"
        Me.spr_Sheet2.SheetCornerStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.spr_Sheet2.SheetCornerStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.spr_Sheet2.SheetCornerStyle.ForeColor = System.Drawing.Color.White
        Me.spr_Sheet2.SheetCornerStyle.Locked = False
        Me.spr_Sheet2.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016Colorful"
        Me.spr_Sheet2.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet2.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        ' Formulas and custom names must be loaded with R1C1 reference style
        Me.spr_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'frmLtcEvaluationList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1288, 785)
        Me.Controls.Add(Me.spr)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.Panel1)
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLtcEvaluationList"
        Me.Text = "요양병원 입원급여 적정성 평가"
        Me.Panel1.ResumeLayout(False)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        CType(Me.cmbGigan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctms.ResumeLayout(False)
        CType(Me.spr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents btnSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lblTitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbYear As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ctms As ContextMenuStrip
    Friend WithEvents 검색기준조회 As ToolStripMenuItem
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents spr As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents btnExcel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPrint As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmbGigan As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents spr_Sheet2 As FarPoint.Win.Spread.SheetView
End Class
End Namespace
