Namespace dalnoRen
Partial Class FrmLtcDrgMain
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLtcDrgMain))
        Me.Highlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.ContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.출력 = New System.Windows.Forms.ToolStripMenuItem()
        Me.점검표비교 = New System.Windows.Forms.ToolStripMenuItem()
        Me.리스트출력 = New System.Windows.Forms.ToolStripMenuItem()
        Me.리스트엑셀저장 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.tabDRG = New DevComponents.DotNetBar.TabControl()
        Me.pnl환자평가표 = New DevComponents.DotNetBar.TabControlPanel()
        Me.tabi환자평가표 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnl폐렴점검표 = New DevComponents.DotNetBar.TabControlPanel()
        Me.tabi폐렴점검표 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnl체내출혈점검표 = New DevComponents.DotNetBar.TabControlPanel()
        Me.tabi체내출혈점검표 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnl패혈증점검표 = New DevComponents.DotNetBar.TabControlPanel()
        Me.tabi패혈증점검표 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnlSubTop = New System.Windows.Forms.Panel()
        Me.lblEndYmd = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.chkChange = New System.Windows.Forms.CheckBox()
        Me.dtiBeginYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.chkCompare = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.lblJumin = New DevComponents.DotNetBar.LabelX()
        Me.lblByungSil = New DevComponents.DotNetBar.LabelX()
        Me.lblStartYmd = New DevComponents.DotNetBar.LabelX()
        Me.lblIbymd = New DevComponents.DotNetBar.LabelX()
        Me.lblNai = New DevComponents.DotNetBar.LabelX()
        Me.lblSex = New DevComponents.DotNetBar.LabelX()
        Me.lblSuname = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.dtpYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.chkEnd = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.lblChart = New DevComponents.DotNetBar.LabelX()
        Me.lblYuhyung = New DevComponents.DotNetBar.LabelX()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.txtSuname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtChart = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.sprIbList = New FarPoint.Win.Spread.FpSpread()
        Me.sprIbList_입원리스트 = New FarPoint.Win.Spread.SheetView()
        Me.sprIbList_장기요양점검표 = New FarPoint.Win.Spread.SheetView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chkAllJinchal = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.cmbDong = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.cmbMm = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.cmbYy = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.sprHistory = New FarPoint.Win.Spread.FpSpread()
        Me.sprHistory_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.sprHistory_Sheet2 = New FarPoint.Win.Spread.SheetView()
        Me.lblHistory = New DevComponents.DotNetBar.LabelX()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btn환자군분류체계 = New DevComponents.DotNetBar.ButtonX()
        Me.btnViewer = New DevComponents.DotNetBar.ButtonX()
        Me.chkNonAuto = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.btnEMRCERT = New DevComponents.DotNetBar.ButtonX()
        Me.btnSkRead = New DevComponents.DotNetBar.ButtonX()
        Me.btnForm = New DevComponents.DotNetBar.ButtonX()
        Me.btnFormList = New DevComponents.DotNetBar.ButtonItem()
        Me.btnETC = New DevComponents.DotNetBar.ButtonX()
        Me.환자평가표제출자료생성 = New DevComponents.DotNetBar.ButtonItem()
        Me.점검표통계 = New DevComponents.DotNetBar.ButtonItem()
        Me.간호기록통계 = New DevComponents.DotNetBar.ButtonItem()
        Me.적정성평가 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnAnalysisProgram = New DevComponents.DotNetBar.ButtonItem()
        Me.btnEvaluationList = New DevComponents.DotNetBar.ButtonItem()
        Me.lblFIbYmd = New DevComponents.DotNetBar.LabelX()
        Me.btnNS = New DevComponents.DotNetBar.ButtonX()
        Me.btnSave = New DevComponents.DotNetBar.ButtonX()
        Me.btnDelete = New DevComponents.DotNetBar.ButtonX()
        Me.btnCancel = New DevComponents.DotNetBar.ButtonX()
        Me.btnPrint = New DevComponents.DotNetBar.ButtonX()
        Me.btnPrtSet = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.btn화면저장 = New DevComponents.DotNetBar.ButtonItem()
        Me.btn화면초기화 = New DevComponents.DotNetBar.ButtonItem()
        Me.ContextMenu.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        CType(Me.tabDRG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDRG.SuspendLayout()
        Me.pnlSubTop.SuspendLayout()
        CType(Me.dtiBeginYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx2.SuspendLayout()
        CType(Me.sprIbList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprIbList_입원리스트, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprIbList_장기요양점검표, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.sprHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprHistory_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprHistory_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'Highlighter
        '
        Me.Highlighter.ContainerControl = Me
        Me.Highlighter.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'ContextMenu
        '
        Me.ContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.출력, Me.점검표비교, Me.리스트출력, Me.리스트엑셀저장})
        Me.ContextMenu.Name = "ctms"
        Me.ContextMenu.Size = New System.Drawing.Size(167, 92)
        '
        '출력
        '
        Me.출력.Name = "출력"
        Me.출력.Size = New System.Drawing.Size(166, 22)
        Me.출력.Text = "출력"
        '
        '점검표비교
        '
        Me.점검표비교.Name = "점검표비교"
        Me.점검표비교.Size = New System.Drawing.Size(166, 22)
        Me.점검표비교.Text = "점검표 비교"
        '
        '리스트출력
        '
        Me.리스트출력.Name = "리스트출력"
        Me.리스트출력.Size = New System.Drawing.Size(166, 22)
        Me.리스트출력.Text = "리스트 출력"
        '
        '리스트엑셀저장
        '
        Me.리스트엑셀저장.Name = "리스트엑셀저장"
        Me.리스트엑셀저장.Size = New System.Drawing.Size(166, 22)
        Me.리스트엑셀저장.Text = "리스트 엑셀 저장"
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.PanelEx3)
        Me.pnlBody.Controls.Add(Me.Splitter1)
        Me.pnlBody.Controls.Add(Me.PanelEx2)
        Me.pnlBody.Controls.Add(Me.pnlTop)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 0)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(1430, 902)
        Me.pnlBody.TabIndex = 74
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.tabDRG)
        Me.PanelEx3.Controls.Add(Me.pnlSubTop)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(521, 29)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(909, 873)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 69
        Me.PanelEx3.Tag = "-c"
        '
        'tabDRG
        '
        Me.tabDRG.BackColor = System.Drawing.Color.Transparent
        Me.tabDRG.CanReorderTabs = False
        Me.tabDRG.Controls.Add(Me.pnl환자평가표)
        Me.tabDRG.Controls.Add(Me.pnl폐렴점검표)
        Me.tabDRG.Controls.Add(Me.pnl체내출혈점검표)
        Me.tabDRG.Controls.Add(Me.pnl패혈증점검표)
        Me.tabDRG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabDRG.Location = New System.Drawing.Point(0, 55)
        Me.tabDRG.Name = "tabDRG"
        Me.tabDRG.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tabDRG.SelectedTabIndex = 0
        Me.tabDRG.Size = New System.Drawing.Size(909, 818)
        Me.tabDRG.TabIndex = 28
        Me.tabDRG.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.tabDRG.Tabs.Add(Me.tabi환자평가표)
        Me.tabDRG.Tabs.Add(Me.tabi폐렴점검표)
        Me.tabDRG.Tabs.Add(Me.tabi패혈증점검표)
        Me.tabDRG.Tabs.Add(Me.tabi체내출혈점검표)
        Me.tabDRG.Text = "TabControl1"
        '
        'pnl환자평가표
        '
        Me.pnl환자평가표.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl환자평가표.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl환자평가표.Location = New System.Drawing.Point(0, 26)
        Me.pnl환자평가표.Name = "pnl환자평가표"
        Me.pnl환자평가표.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl환자평가표.Size = New System.Drawing.Size(909, 792)
        Me.pnl환자평가표.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.pnl환자평가표.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.pnl환자평가표.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnl환자평가표.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.pnl환자평가표.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnl환자평가표.Style.GradientAngle = 90
        Me.pnl환자평가표.TabIndex = 1
        Me.pnl환자평가표.TabItem = Me.tabi환자평가표
        '
        'tabi환자평가표
        '
        Me.tabi환자평가표.AttachedControl = Me.pnl환자평가표
        Me.tabi환자평가표.Name = "tabi환자평가표"
        Me.tabi환자평가표.Text = "환자평가표"
        '
        'pnl폐렴점검표
        '
        Me.pnl폐렴점검표.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl폐렴점검표.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl폐렴점검표.Location = New System.Drawing.Point(0, 26)
        Me.pnl폐렴점검표.Name = "pnl폐렴점검표"
        Me.pnl폐렴점검표.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl폐렴점검표.Size = New System.Drawing.Size(909, 792)
        Me.pnl폐렴점검표.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.pnl폐렴점검표.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.pnl폐렴점검표.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnl폐렴점검표.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.pnl폐렴점검표.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnl폐렴점검표.Style.GradientAngle = 90
        Me.pnl폐렴점검표.TabIndex = 5
        Me.pnl폐렴점검표.TabItem = Me.tabi폐렴점검표
        '
        'tabi폐렴점검표
        '
        Me.tabi폐렴점검표.AttachedControl = Me.pnl폐렴점검표
        Me.tabi폐렴점검표.Name = "tabi폐렴점검표"
        Me.tabi폐렴점검표.Text = "폐렴점검표"
        '
        'pnl체내출혈점검표
        '
        Me.pnl체내출혈점검표.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl체내출혈점검표.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl체내출혈점검표.Location = New System.Drawing.Point(0, 26)
        Me.pnl체내출혈점검표.Name = "pnl체내출혈점검표"
        Me.pnl체내출혈점검표.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl체내출혈점검표.Size = New System.Drawing.Size(909, 792)
        Me.pnl체내출혈점검표.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.pnl체내출혈점검표.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.pnl체내출혈점검표.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnl체내출혈점검표.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.pnl체내출혈점검표.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnl체내출혈점검표.Style.GradientAngle = 90
        Me.pnl체내출혈점검표.TabIndex = 13
        Me.pnl체내출혈점검표.TabItem = Me.tabi체내출혈점검표
        '
        'tabi체내출혈점검표
        '
        Me.tabi체내출혈점검표.AttachedControl = Me.pnl체내출혈점검표
        Me.tabi체내출혈점검표.Name = "tabi체내출혈점검표"
        Me.tabi체내출혈점검표.Text = "체내출혈점검표"
        '
        'pnl패혈증점검표
        '
        Me.pnl패혈증점검표.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl패혈증점검표.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl패혈증점검표.Location = New System.Drawing.Point(0, 26)
        Me.pnl패혈증점검표.Name = "pnl패혈증점검표"
        Me.pnl패혈증점검표.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl패혈증점검표.Size = New System.Drawing.Size(909, 792)
        Me.pnl패혈증점검표.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.pnl패혈증점검표.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.pnl패혈증점검표.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnl패혈증점검표.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.pnl패혈증점검표.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnl패혈증점검표.Style.GradientAngle = 90
        Me.pnl패혈증점검표.TabIndex = 9
        Me.pnl패혈증점검표.TabItem = Me.tabi패혈증점검표
        '
        'tabi패혈증점검표
        '
        Me.tabi패혈증점검표.AttachedControl = Me.pnl패혈증점검표
        Me.tabi패혈증점검표.Name = "tabi패혈증점검표"
        Me.tabi패혈증점검표.Text = "패혈증점검표"
        '
        'pnlSubTop
        '
        Me.pnlSubTop.Controls.Add(Me.lblEndYmd)
        Me.pnlSubTop.Controls.Add(Me.LabelX13)
        Me.pnlSubTop.Controls.Add(Me.chkChange)
        Me.pnlSubTop.Controls.Add(Me.dtiBeginYmd)
        Me.pnlSubTop.Controls.Add(Me.chkCompare)
        Me.pnlSubTop.Controls.Add(Me.lblJumin)
        Me.pnlSubTop.Controls.Add(Me.lblByungSil)
        Me.pnlSubTop.Controls.Add(Me.lblStartYmd)
        Me.pnlSubTop.Controls.Add(Me.lblIbymd)
        Me.pnlSubTop.Controls.Add(Me.lblNai)
        Me.pnlSubTop.Controls.Add(Me.lblSex)
        Me.pnlSubTop.Controls.Add(Me.lblSuname)
        Me.pnlSubTop.Controls.Add(Me.LabelX5)
        Me.pnlSubTop.Controls.Add(Me.LabelX6)
        Me.pnlSubTop.Controls.Add(Me.dtpYmd)
        Me.pnlSubTop.Controls.Add(Me.LabelX7)
        Me.pnlSubTop.Controls.Add(Me.chkEnd)
        Me.pnlSubTop.Controls.Add(Me.LabelX8)
        Me.pnlSubTop.Controls.Add(Me.LabelX9)
        Me.pnlSubTop.Controls.Add(Me.LabelX10)
        Me.pnlSubTop.Controls.Add(Me.LabelX11)
        Me.pnlSubTop.Controls.Add(Me.LabelX12)
        Me.pnlSubTop.Controls.Add(Me.lblChart)
        Me.pnlSubTop.Controls.Add(Me.lblYuhyung)
        Me.pnlSubTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSubTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlSubTop.Name = "pnlSubTop"
        Me.pnlSubTop.Size = New System.Drawing.Size(909, 55)
        Me.pnlSubTop.TabIndex = 27
        '
        'lblEndYmd
        '
        '
        '
        '
        Me.lblEndYmd.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblEndYmd.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblEndYmd.BackgroundStyle.BorderBottomWidth = 1
        Me.lblEndYmd.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblEndYmd.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblEndYmd.BackgroundStyle.BorderLeftWidth = 1
        Me.lblEndYmd.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblEndYmd.BackgroundStyle.BorderRightWidth = 1
        Me.lblEndYmd.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblEndYmd.BackgroundStyle.BorderTopWidth = 1
        Me.lblEndYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblEndYmd.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblEndYmd.Location = New System.Drawing.Point(544, 28)
        Me.lblEndYmd.Name = "lblEndYmd"
        Me.lblEndYmd.Size = New System.Drawing.Size(83, 21)
        Me.lblEndYmd.TabIndex = 114
        Me.lblEndYmd.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX13
        '
        '
        '
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX13.Location = New System.Drawing.Point(490, 28)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(55, 21)
        Me.LabelX13.TabIndex = 113
        Me.LabelX13.Text = "종료일자"
        Me.LabelX13.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'chkChange
        '
        Me.chkChange.AutoSize = True
        Me.chkChange.BackColor = System.Drawing.Color.Transparent
        Me.chkChange.Location = New System.Drawing.Point(774, 6)
        Me.chkChange.Name = "chkChange"
        Me.chkChange.Size = New System.Drawing.Size(124, 16)
        Me.chkChange.TabIndex = 111
        Me.chkChange.Text = "평가시작일자 변경"
        Me.chkChange.UseVisualStyleBackColor = False
        '
        'dtiBeginYmd
        '
        '
        '
        '
        Me.dtiBeginYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiBeginYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiBeginYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiBeginYmd.ButtonDropDown.Visible = True
        Me.dtiBeginYmd.Enabled = False
        Me.dtiBeginYmd.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtiBeginYmd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtiBeginYmd.IsPopupCalendarOpen = False
        Me.dtiBeginYmd.Location = New System.Drawing.Point(774, 27)
        '
        '
        '
        Me.dtiBeginYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiBeginYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiBeginYmd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiBeginYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiBeginYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiBeginYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiBeginYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiBeginYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiBeginYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiBeginYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiBeginYmd.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiBeginYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiBeginYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiBeginYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiBeginYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiBeginYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtiBeginYmd.Name = "dtiBeginYmd"
        Me.dtiBeginYmd.Size = New System.Drawing.Size(116, 22)
        Me.dtiBeginYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiBeginYmd.TabIndex = 112
        '
        'chkCompare
        '
        '
        '
        '
        Me.chkCompare.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCompare.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkCompare.Location = New System.Drawing.Point(715, 2)
        Me.chkCompare.Name = "chkCompare"
        Me.chkCompare.Size = New System.Drawing.Size(47, 21)
        Me.chkCompare.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkCompare.TabIndex = 26
        Me.chkCompare.Text = "비교"
        Me.chkCompare.TextColor = System.Drawing.Color.Green
        '
        'lblJumin
        '
        '
        '
        '
        Me.lblJumin.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblJumin.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblJumin.BackgroundStyle.BorderBottomWidth = 1
        Me.lblJumin.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblJumin.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblJumin.BackgroundStyle.BorderLeftWidth = 1
        Me.lblJumin.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblJumin.BackgroundStyle.BorderRightWidth = 1
        Me.lblJumin.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblJumin.BackgroundStyle.BorderTopWidth = 1
        Me.lblJumin.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJumin.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblJumin.Location = New System.Drawing.Point(527, 4)
        Me.lblJumin.Name = "lblJumin"
        Me.lblJumin.Size = New System.Drawing.Size(100, 21)
        Me.lblJumin.TabIndex = 18
        Me.lblJumin.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblByungSil
        '
        '
        '
        '
        Me.lblByungSil.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblByungSil.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblByungSil.BackgroundStyle.BorderBottomWidth = 1
        Me.lblByungSil.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblByungSil.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblByungSil.BackgroundStyle.BorderLeftWidth = 1
        Me.lblByungSil.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblByungSil.BackgroundStyle.BorderRightWidth = 1
        Me.lblByungSil.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblByungSil.BackgroundStyle.BorderTopWidth = 1
        Me.lblByungSil.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblByungSil.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblByungSil.Location = New System.Drawing.Point(668, 29)
        Me.lblByungSil.Name = "lblByungSil"
        Me.lblByungSil.Size = New System.Drawing.Size(100, 21)
        Me.lblByungSil.TabIndex = 22
        Me.lblByungSil.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblStartYmd
        '
        '
        '
        '
        Me.lblStartYmd.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblStartYmd.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblStartYmd.BackgroundStyle.BorderBottomWidth = 1
        Me.lblStartYmd.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblStartYmd.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblStartYmd.BackgroundStyle.BorderLeftWidth = 1
        Me.lblStartYmd.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblStartYmd.BackgroundStyle.BorderRightWidth = 1
        Me.lblStartYmd.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblStartYmd.BackgroundStyle.BorderTopWidth = 1
        Me.lblStartYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblStartYmd.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStartYmd.Location = New System.Drawing.Point(403, 29)
        Me.lblStartYmd.Name = "lblStartYmd"
        Me.lblStartYmd.Size = New System.Drawing.Size(83, 21)
        Me.lblStartYmd.TabIndex = 21
        Me.lblStartYmd.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblIbymd
        '
        '
        '
        '
        Me.lblIbymd.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblIbymd.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblIbymd.BackgroundStyle.BorderBottomWidth = 1
        Me.lblIbymd.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblIbymd.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblIbymd.BackgroundStyle.BorderLeftWidth = 1
        Me.lblIbymd.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblIbymd.BackgroundStyle.BorderRightWidth = 1
        Me.lblIbymd.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblIbymd.BackgroundStyle.BorderTopWidth = 1
        Me.lblIbymd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblIbymd.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblIbymd.Location = New System.Drawing.Point(261, 29)
        Me.lblIbymd.Name = "lblIbymd"
        Me.lblIbymd.Size = New System.Drawing.Size(83, 21)
        Me.lblIbymd.TabIndex = 20
        Me.lblIbymd.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblNai
        '
        '
        '
        '
        Me.lblNai.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblNai.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblNai.BackgroundStyle.BorderBottomWidth = 1
        Me.lblNai.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblNai.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblNai.BackgroundStyle.BorderLeftWidth = 1
        Me.lblNai.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblNai.BackgroundStyle.BorderRightWidth = 1
        Me.lblNai.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblNai.BackgroundStyle.BorderTopWidth = 1
        Me.lblNai.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNai.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNai.Location = New System.Drawing.Point(421, 4)
        Me.lblNai.Name = "lblNai"
        Me.lblNai.Size = New System.Drawing.Size(29, 21)
        Me.lblNai.TabIndex = 17
        Me.lblNai.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblSex
        '
        '
        '
        '
        Me.lblSex.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblSex.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSex.BackgroundStyle.BorderBottomWidth = 1
        Me.lblSex.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblSex.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSex.BackgroundStyle.BorderLeftWidth = 1
        Me.lblSex.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSex.BackgroundStyle.BorderRightWidth = 1
        Me.lblSex.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSex.BackgroundStyle.BorderTopWidth = 1
        Me.lblSex.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSex.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSex.Location = New System.Drawing.Point(403, 4)
        Me.lblSex.Name = "lblSex"
        Me.lblSex.Size = New System.Drawing.Size(17, 21)
        Me.lblSex.TabIndex = 16
        Me.lblSex.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblSuname
        '
        '
        '
        '
        Me.lblSuname.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblSuname.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSuname.BackgroundStyle.BorderBottomWidth = 1
        Me.lblSuname.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblSuname.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSuname.BackgroundStyle.BorderLeftWidth = 1
        Me.lblSuname.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSuname.BackgroundStyle.BorderRightWidth = 1
        Me.lblSuname.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSuname.BackgroundStyle.BorderTopWidth = 1
        Me.lblSuname.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSuname.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSuname.Location = New System.Drawing.Point(261, 4)
        Me.lblSuname.Name = "lblSuname"
        Me.lblSuname.Size = New System.Drawing.Size(83, 21)
        Me.lblSuname.TabIndex = 15
        '
        'LabelX5
        '
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX5.Location = New System.Drawing.Point(6, 3)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(55, 21)
        Me.LabelX5.TabIndex = 1
        Me.LabelX5.Text = "차트번호"
        Me.LabelX5.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX6
        '
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(207, 4)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(55, 21)
        Me.LabelX6.TabIndex = 2
        Me.LabelX6.Text = "수진자명"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'dtpYmd
        '
        '
        '
        '
        Me.dtpYmd.AllowEmptyState = False
        Me.dtpYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpYmd.ButtonDropDown.Visible = True
        Me.dtpYmd.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtpYmd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtpYmd.IsPopupCalendarOpen = False
        Me.dtpYmd.Location = New System.Drawing.Point(64, 29)
        '
        '
        '
        Me.dtpYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpYmd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpYmd.MonthCalendar.DaySize = New System.Drawing.Size(27, 20)
        Me.dtpYmd.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtpYmd.Name = "dtpYmd"
        Me.dtpYmd.Size = New System.Drawing.Size(137, 21)
        Me.dtpYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpYmd.TabIndex = 25
        Me.dtpYmd.Value = New Date(2019, 9, 23, 17, 51, 3, 741)
        '
        'LabelX7
        '
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX7.Location = New System.Drawing.Point(349, 4)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(55, 21)
        Me.LabelX7.TabIndex = 3
        Me.LabelX7.Text = "성/나이"
        Me.LabelX7.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'chkEnd
        '
        '
        '
        '
        Me.chkEnd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkEnd.Enabled = False
        Me.chkEnd.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkEnd.Location = New System.Drawing.Point(661, 2)
        Me.chkEnd.Name = "chkEnd"
        Me.chkEnd.Size = New System.Drawing.Size(47, 21)
        Me.chkEnd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkEnd.TabIndex = 23
        Me.chkEnd.Text = "완료"
        Me.chkEnd.TextColor = System.Drawing.Color.Red
        '
        'LabelX8
        '
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX8.Location = New System.Drawing.Point(473, 4)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(55, 21)
        Me.LabelX8.TabIndex = 4
        Me.LabelX8.Text = "주민번호"
        Me.LabelX8.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX9
        '
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX9.Location = New System.Drawing.Point(6, 29)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(55, 21)
        Me.LabelX9.TabIndex = 5
        Me.LabelX9.Text = "작성일자"
        Me.LabelX9.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX10
        '
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX10.Location = New System.Drawing.Point(207, 29)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(55, 21)
        Me.LabelX10.TabIndex = 6
        Me.LabelX10.Text = "입원일자"
        Me.LabelX10.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX11
        '
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX11.Location = New System.Drawing.Point(349, 29)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(55, 21)
        Me.LabelX11.TabIndex = 7
        Me.LabelX11.Text = "시작일자"
        Me.LabelX11.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX12
        '
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX12.Location = New System.Drawing.Point(636, 29)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(33, 21)
        Me.LabelX12.TabIndex = 8
        Me.LabelX12.Text = "병동"
        Me.LabelX12.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'lblChart
        '
        '
        '
        '
        Me.lblChart.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblChart.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblChart.BackgroundStyle.BorderBottomWidth = 1
        Me.lblChart.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblChart.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblChart.BackgroundStyle.BorderLeftWidth = 1
        Me.lblChart.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblChart.BackgroundStyle.BorderRightWidth = 1
        Me.lblChart.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblChart.BackgroundStyle.BorderTopWidth = 1
        Me.lblChart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblChart.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblChart.Location = New System.Drawing.Point(64, 4)
        Me.lblChart.Name = "lblChart"
        Me.lblChart.Size = New System.Drawing.Size(66, 21)
        Me.lblChart.TabIndex = 13
        Me.lblChart.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblYuhyung
        '
        '
        '
        '
        Me.lblYuhyung.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblYuhyung.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblYuhyung.BackgroundStyle.BorderBottomWidth = 1
        Me.lblYuhyung.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblYuhyung.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblYuhyung.BackgroundStyle.BorderLeftWidth = 1
        Me.lblYuhyung.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblYuhyung.BackgroundStyle.BorderRightWidth = 1
        Me.lblYuhyung.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblYuhyung.BackgroundStyle.BorderTopWidth = 1
        Me.lblYuhyung.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblYuhyung.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblYuhyung.Location = New System.Drawing.Point(131, 4)
        Me.lblYuhyung.Name = "lblYuhyung"
        Me.lblYuhyung.Size = New System.Drawing.Size(70, 21)
        Me.lblYuhyung.TabIndex = 14
        Me.lblYuhyung.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(519, 29)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(2, 873)
        Me.Splitter1.TabIndex = 65
        Me.Splitter1.TabStop = False
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.txtSuname)
        Me.PanelEx2.Controls.Add(Me.txtChart)
        Me.PanelEx2.Controls.Add(Me.sprIbList)
        Me.PanelEx2.Controls.Add(Me.Panel2)
        Me.PanelEx2.Controls.Add(Me.Splitter2)
        Me.PanelEx2.Controls.Add(Me.Panel1)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelEx2.Location = New System.Drawing.Point(0, 29)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(519, 873)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 64
        '
        'txtSuname
        '
        '
        '
        '
        Me.txtSuname.Border.Class = "TextBoxBorder"
        Me.txtSuname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSuname.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtSuname.Location = New System.Drawing.Point(160, 35)
        Me.txtSuname.Name = "txtSuname"
        Me.txtSuname.PreventEnterBeep = True
        Me.txtSuname.Size = New System.Drawing.Size(55, 21)
        Me.txtSuname.TabIndex = 5
        Me.txtSuname.Visible = False
        '
        'txtChart
        '
        '
        '
        '
        Me.txtChart.Border.Class = "TextBoxBorder"
        Me.txtChart.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtChart.Location = New System.Drawing.Point(39, 35)
        Me.txtChart.MaxLength = 8
        Me.txtChart.Name = "txtChart"
        Me.txtChart.PreventEnterBeep = True
        Me.txtChart.Size = New System.Drawing.Size(60, 21)
        Me.txtChart.TabIndex = 4
        Me.txtChart.Visible = False
        '
        'sprIbList
        '
        Me.sprIbList.AccessibleDescription = "sprIbList, 입원리스트, Row 0, Column 0"
        Me.sprIbList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprIbList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprIbList.Location = New System.Drawing.Point(0, 29)
        Me.sprIbList.Name = "sprIbList"
        Me.sprIbList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprIbList_입원리스트, Me.sprIbList_장기요양점검표})
        Me.sprIbList.Size = New System.Drawing.Size(519, 534)
        Me.sprIbList.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprIbList.TabIndex = 3
        Me.sprIbList.TabStrip.ButtonPolicy = FarPoint.Win.Spread.TabStripButtonPolicy.AsNeeded
        Me.sprIbList.TabStripInsertTab = False
        Me.sprIbList.ActiveSheetIndex = 1
        '
        'sprIbList_입원리스트
        '
        Me.sprIbList_입원리스트.Reset()
        Me.sprIbList_입원리스트.SheetName = "입원리스트"
        Me.sprIbList_입원리스트.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprIbList_입원리스트.ColumnCount = 18
        Me.sprIbList_입원리스트.RowCount = 1
        Me.sprIbList_입원리스트.ActiveColumnIndex = 17
        Me.sprIbList_입원리스트.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprIbList_입원리스트.Cells.Get(0, 15).Value = ""
        Me.sprIbList_입원리스트.Cells.Get(0, 16).Value = ""
        Me.sprIbList_입원리스트.Cells.Get(0, 17).Value = ""
        Me.sprIbList_입원리스트.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.ColumnFooter.DefaultStyle.Locked = False
        Me.sprIbList_입원리스트.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprIbList_입원리스트.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprIbList_입원리스트.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprIbList_입원리스트.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 0).Value = "차트번호"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 1).Value = "유형"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 2).Value = "수진자"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 3).Value = "성"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 4).Value = "나이"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 5).Value = "병실"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 6).Value = "시작일자"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 7).Value = "종료일자"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 8).Value = "입원일자"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 9).Value = "평가구분"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 10).Value = "주민번호"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 11).Value = "사업"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 12).Value = "요양기호"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 13).Value = "최초입원일"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 14).Value = "진찰"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 15).Value = "특정시작일자"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 16).Value = "ADL"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 17).Value = "수가분류"
        Me.sprIbList_입원리스트.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.Locked = False
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(0).Label = "차트번호"
        Me.sprIbList_입원리스트.Columns.Get(0).Tag = "차트번호"
        Me.sprIbList_입원리스트.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(0).Width = 65.0!
        Me.sprIbList_입원리스트.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(1).Label = "유형"
        Me.sprIbList_입원리스트.Columns.Get(1).Tag = "유형"
        Me.sprIbList_입원리스트.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(1).Width = 55.0!
        Me.sprIbList_입원리스트.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprIbList_입원리스트.Columns.Get(2).Label = "수진자"
        Me.sprIbList_입원리스트.Columns.Get(2).Tag = "수진자"
        Me.sprIbList_입원리스트.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(2).Width = 65.0!
        Me.sprIbList_입원리스트.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(3).Label = "성"
        Me.sprIbList_입원리스트.Columns.Get(3).Tag = "성"
        Me.sprIbList_입원리스트.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(3).Width = 20.0!
        Me.sprIbList_입원리스트.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(4).Label = "나이"
        Me.sprIbList_입원리스트.Columns.Get(4).Tag = "나이"
        Me.sprIbList_입원리스트.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(4).Width = 30.0!
        Me.sprIbList_입원리스트.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprIbList_입원리스트.Columns.Get(5).Label = "병실"
        Me.sprIbList_입원리스트.Columns.Get(5).Tag = "병실"
        Me.sprIbList_입원리스트.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(5).Width = 78.0!
        Me.sprIbList_입원리스트.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(6).Label = "시작일자"
        Me.sprIbList_입원리스트.Columns.Get(6).Tag = "시작일자"
        Me.sprIbList_입원리스트.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(6).Width = 75.0!
        Me.sprIbList_입원리스트.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(7).Label = "종료일자"
        Me.sprIbList_입원리스트.Columns.Get(7).Tag = "종료일자"
        Me.sprIbList_입원리스트.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(7).Width = 75.0!
        Me.sprIbList_입원리스트.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(8).Label = "입원일자"
        Me.sprIbList_입원리스트.Columns.Get(8).Tag = "입원일자"
        Me.sprIbList_입원리스트.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(8).Width = 75.0!
        Me.sprIbList_입원리스트.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprIbList_입원리스트.Columns.Get(9).Label = "평가구분"
        Me.sprIbList_입원리스트.Columns.Get(9).Tag = "평가구분"
        Me.sprIbList_입원리스트.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(9).Width = 80.0!
        Me.sprIbList_입원리스트.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprIbList_입원리스트.Columns.Get(10).Label = "주민번호"
        Me.sprIbList_입원리스트.Columns.Get(10).Tag = "주민번호"
        Me.sprIbList_입원리스트.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(10).Width = 95.0!
        Me.sprIbList_입원리스트.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(11).Label = "사업"
        Me.sprIbList_입원리스트.Columns.Get(11).Tag = "사업"
        Me.sprIbList_입원리스트.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(11).Width = 30.0!
        Me.sprIbList_입원리스트.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(12).Label = "요양기호"
        Me.sprIbList_입원리스트.Columns.Get(12).Tag = "요양기호"
        Me.sprIbList_입원리스트.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(13).Label = "최초입원일"
        Me.sprIbList_입원리스트.Columns.Get(13).Tag = "최초입원일"
        Me.sprIbList_입원리스트.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(13).Width = 75.0!
        Me.sprIbList_입원리스트.Columns.Get(14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(14).Label = "진찰"
        Me.sprIbList_입원리스트.Columns.Get(14).Tag = "진찰"
        Me.sprIbList_입원리스트.Columns.Get(14).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(14).Width = 30.0!
        Me.sprIbList_입원리스트.Columns.Get(15).CellType = TextCellType1
        Me.sprIbList_입원리스트.Columns.Get(15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(15).Label = "특정시작일자"
        Me.sprIbList_입원리스트.Columns.Get(15).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(15).Tag = "특정시작일자"
        Me.sprIbList_입원리스트.Columns.Get(15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(15).Visible = False
        Me.sprIbList_입원리스트.Columns.Get(15).Width = 85.0!
        Me.sprIbList_입원리스트.Columns.Get(16).CellType = TextCellType2
        Me.sprIbList_입원리스트.Columns.Get(16).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(16).Label = "ADL"
        Me.sprIbList_입원리스트.Columns.Get(16).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(16).Tag = "ADL"
        Me.sprIbList_입원리스트.Columns.Get(16).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(16).Width = 41.0!
        Me.sprIbList_입원리스트.Columns.Get(17).CellType = TextCellType3
        Me.sprIbList_입원리스트.Columns.Get(17).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprIbList_입원리스트.Columns.Get(17).Label = "수가분류"
        Me.sprIbList_입원리스트.Columns.Get(17).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(17).Tag = "수가분류"
        Me.sprIbList_입원리스트.Columns.Get(17).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(17).Width = 120.0!
        Me.sprIbList_입원리스트.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.DefaultStyle.Locked = True
        Me.sprIbList_입원리스트.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprIbList_입원리스트.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.FilterBar.DefaultStyle.Locked = False
        Me.sprIbList_입원리스트.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprIbList_입원리스트.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.FilterBarHeaderStyle.Locked = False
        Me.sprIbList_입원리스트.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprIbList_입원리스트.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprIbList_입원리스트.Protect = True
        Me.sprIbList_입원리스트.RowHeader.Columns.Default.Resizable = False
        Me.sprIbList_입원리스트.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.RowHeader.DefaultStyle.Locked = False
        Me.sprIbList_입원리스트.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprIbList_입원리스트.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprIbList_입원리스트.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprIbList_입원리스트.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.SheetCornerStyle.Locked = False
        Me.sprIbList_입원리스트.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprIbList_입원리스트.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprIbList_장기요양점검표
        '
        Me.sprIbList_장기요양점검표.Reset()
        Me.sprIbList_장기요양점검표.SheetName = "장기요양점검표"
        Me.sprIbList_장기요양점검표.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprIbList_장기요양점검표.ColumnCount = 19
        Me.sprIbList_장기요양점검표.RowCount = 1
        Me.sprIbList_장기요양점검표.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprIbList_장기요양점검표.Cells.Get(0, 16).Value = ""
        Me.sprIbList_장기요양점검표.Cells.Get(0, 17).Value = ""
        Me.sprIbList_장기요양점검표.Cells.Get(0, 18).Value = ""
        Me.sprIbList_장기요양점검표.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_장기요양점검표.ColumnFooter.DefaultStyle.Locked = False
        Me.sprIbList_장기요양점검표.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprIbList_장기요양점검표.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_장기요양점검표.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_장기요양점검표.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprIbList_장기요양점검표.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprIbList_장기요양점검표.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_장기요양점검표.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 0).Value = "차트번호"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 1).Value = "유형"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 2).Value = "수진자"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 3).Value = "성"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 4).Value = "나이"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 5).Value = "병실"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 6).Value = "시작일자"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 7).Value = "종료일자"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 8).Value = "입원일자"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 9).Value = "평가구분"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 10).Value = "주민번호"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 11).Value = "사업"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 12).Value = "요양기호"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 13).Value = "최초입원일"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 14).Value = "작성일자"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 15).Value = "진찰"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 16).Value = "특정시작일자"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 17).Value = "ADL"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 18).Value = "수가분류"
        Me.sprIbList_장기요양점검표.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_장기요양점검표.ColumnHeader.DefaultStyle.Locked = False
        Me.sprIbList_장기요양점검표.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprIbList_장기요양점검표.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_장기요양점검표.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.Columns.Get(0).Label = "차트번호"
        Me.sprIbList_장기요양점검표.Columns.Get(0).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(0).Tag = "차트번호"
        Me.sprIbList_장기요양점검표.Columns.Get(0).Width = 65.0!
        Me.sprIbList_장기요양점검표.Columns.Get(1).Label = "유형"
        Me.sprIbList_장기요양점검표.Columns.Get(1).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(1).Tag = "유형"
        Me.sprIbList_장기요양점검표.Columns.Get(1).Width = 55.0!
        Me.sprIbList_장기요양점검표.Columns.Get(2).Label = "수진자"
        Me.sprIbList_장기요양점검표.Columns.Get(2).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(2).Tag = "수진자"
        Me.sprIbList_장기요양점검표.Columns.Get(2).Width = 65.0!
        Me.sprIbList_장기요양점검표.Columns.Get(3).Label = "성"
        Me.sprIbList_장기요양점검표.Columns.Get(3).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(3).Tag = "성"
        Me.sprIbList_장기요양점검표.Columns.Get(3).Width = 20.0!
        Me.sprIbList_장기요양점검표.Columns.Get(4).Label = "나이"
        Me.sprIbList_장기요양점검표.Columns.Get(4).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(4).Tag = "나이"
        Me.sprIbList_장기요양점검표.Columns.Get(4).Width = 30.0!
        Me.sprIbList_장기요양점검표.Columns.Get(5).Label = "병실"
        Me.sprIbList_장기요양점검표.Columns.Get(5).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(5).Tag = "병실"
        Me.sprIbList_장기요양점검표.Columns.Get(5).Width = 78.0!
        Me.sprIbList_장기요양점검표.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(6).Label = "시작일자"
        Me.sprIbList_장기요양점검표.Columns.Get(6).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(6).Tag = "시작일자"
        Me.sprIbList_장기요양점검표.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(6).Width = 75.0!
        Me.sprIbList_장기요양점검표.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(7).Label = "종료일자"
        Me.sprIbList_장기요양점검표.Columns.Get(7).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(7).Tag = "종료일자"
        Me.sprIbList_장기요양점검표.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(7).Width = 75.0!
        Me.sprIbList_장기요양점검표.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(8).Label = "입원일자"
        Me.sprIbList_장기요양점검표.Columns.Get(8).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(8).Tag = "입원일자"
        Me.sprIbList_장기요양점검표.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(8).Width = 75.0!
        Me.sprIbList_장기요양점검표.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprIbList_장기요양점검표.Columns.Get(9).Label = "평가구분"
        Me.sprIbList_장기요양점검표.Columns.Get(9).Tag = "평가구분"
        Me.sprIbList_장기요양점검표.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(9).Width = 80.0!
        Me.sprIbList_장기요양점검표.Columns.Get(10).Label = "주민번호"
        Me.sprIbList_장기요양점검표.Columns.Get(10).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(10).Tag = "주민번호"
        Me.sprIbList_장기요양점검표.Columns.Get(10).Width = 95.0!
        Me.sprIbList_장기요양점검표.Columns.Get(11).Label = "사업"
        Me.sprIbList_장기요양점검표.Columns.Get(11).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(11).Tag = "사업"
        Me.sprIbList_장기요양점검표.Columns.Get(11).Width = 30.0!
        Me.sprIbList_장기요양점검표.Columns.Get(12).Label = "요양기호"
        Me.sprIbList_장기요양점검표.Columns.Get(12).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(12).Tag = "요양기호"
        Me.sprIbList_장기요양점검표.Columns.Get(13).Label = "최초입원일"
        Me.sprIbList_장기요양점검표.Columns.Get(13).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(13).Tag = "최초입원일"
        Me.sprIbList_장기요양점검표.Columns.Get(13).Width = 75.0!
        Me.sprIbList_장기요양점검표.Columns.Get(14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(14).Label = "작성일자"
        Me.sprIbList_장기요양점검표.Columns.Get(14).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(14).Tag = "작성일자"
        Me.sprIbList_장기요양점검표.Columns.Get(14).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(14).Width = 70.0!
        Me.sprIbList_장기요양점검표.Columns.Get(15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(15).Label = "진찰"
        Me.sprIbList_장기요양점검표.Columns.Get(15).Tag = "진찰"
        Me.sprIbList_장기요양점검표.Columns.Get(15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(15).Width = 30.0!
        Me.sprIbList_장기요양점검표.Columns.Get(16).CellType = TextCellType4
        Me.sprIbList_장기요양점검표.Columns.Get(16).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(16).Label = "특정시작일자"
        Me.sprIbList_장기요양점검표.Columns.Get(16).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(16).Tag = "특정시작일자"
        Me.sprIbList_장기요양점검표.Columns.Get(16).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(16).Visible = False
        Me.sprIbList_장기요양점검표.Columns.Get(16).Width = 81.0!
        Me.sprIbList_장기요양점검표.Columns.Get(17).CellType = TextCellType5
        Me.sprIbList_장기요양점검표.Columns.Get(17).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(17).Label = "ADL"
        Me.sprIbList_장기요양점검표.Columns.Get(17).Tag = "ADL"
        Me.sprIbList_장기요양점검표.Columns.Get(17).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(17).Width = 41.0!
        Me.sprIbList_장기요양점검표.Columns.Get(18).CellType = TextCellType6
        Me.sprIbList_장기요양점검표.Columns.Get(18).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprIbList_장기요양점검표.Columns.Get(18).Label = "수가분류"
        Me.sprIbList_장기요양점검표.Columns.Get(18).Tag = "수가분류"
        Me.sprIbList_장기요양점검표.Columns.Get(18).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(18).Width = 120.0!
        Me.sprIbList_장기요양점검표.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.DefaultStyle.Locked = False
        Me.sprIbList_장기요양점검표.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprIbList_장기요양점검표.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_장기요양점검표.FilterBar.DefaultStyle.Locked = False
        Me.sprIbList_장기요양점검표.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprIbList_장기요양점검표.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_장기요양점검표.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_장기요양점검표.FilterBarHeaderStyle.Locked = False
        Me.sprIbList_장기요양점검표.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprIbList_장기요양점검표.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_장기요양점검표.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprIbList_장기요양점검표.Protect = True
        Me.sprIbList_장기요양점검표.RowHeader.Columns.Default.Resizable = False
        Me.sprIbList_장기요양점검표.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_장기요양점검표.RowHeader.DefaultStyle.Locked = False
        Me.sprIbList_장기요양점검표.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprIbList_장기요양점검표.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_장기요양점검표.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprIbList_장기요양점검표.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprIbList_장기요양점검표.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_장기요양점검표.SheetCornerStyle.Locked = False
        Me.sprIbList_장기요양점검표.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprIbList_장기요양점검표.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_장기요양점검표.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.chkAllJinchal)
        Me.Panel2.Controls.Add(Me.LabelX16)
        Me.Panel2.Controls.Add(Me.cmbDong)
        Me.Panel2.Controls.Add(Me.LabelX4)
        Me.Panel2.Controls.Add(Me.cmbMm)
        Me.Panel2.Controls.Add(Me.LabelX3)
        Me.Panel2.Controls.Add(Me.cmbYy)
        Me.Panel2.Controls.Add(Me.LabelX2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(519, 29)
        Me.Panel2.TabIndex = 2
        '
        'chkAllJinchal
        '
        Me.chkAllJinchal.AutoSize = True
        '
        '
        '
        Me.chkAllJinchal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkAllJinchal.Location = New System.Drawing.Point(244, 0)
        Me.chkAllJinchal.Name = "chkAllJinchal"
        Me.chkAllJinchal.Size = New System.Drawing.Size(64, 32)
        Me.chkAllJinchal.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkAllJinchal.TabIndex = 31
        Me.chkAllJinchal.Text = "진료실" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "전체"
        '
        'LabelX16
        '
        '
        '
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX16.Location = New System.Drawing.Point(302, 4)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(42, 21)
        Me.LabelX16.TabIndex = 7
        Me.LabelX16.Text = "병동"
        Me.LabelX16.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'cmbDong
        '
        Me.cmbDong.DisplayMember = "Text"
        Me.cmbDong.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbDong.FormattingEnabled = True
        Me.cmbDong.ItemHeight = 16
        Me.cmbDong.Location = New System.Drawing.Point(350, 4)
        Me.cmbDong.Name = "cmbDong"
        Me.cmbDong.Size = New System.Drawing.Size(90, 22)
        Me.cmbDong.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbDong.TabIndex = 6
        '
        'LabelX4
        '
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX4.Location = New System.Drawing.Point(216, 4)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(22, 21)
        Me.LabelX4.TabIndex = 4
        Me.LabelX4.Text = "월"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'cmbMm
        '
        Me.cmbMm.DisplayMember = "Text"
        Me.cmbMm.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbMm.FormattingEnabled = True
        Me.cmbMm.ItemHeight = 16
        Me.cmbMm.Location = New System.Drawing.Point(168, 4)
        Me.cmbMm.Name = "cmbMm"
        Me.cmbMm.Size = New System.Drawing.Size(49, 22)
        Me.cmbMm.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbMm.TabIndex = 3
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(140, 4)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(22, 21)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "년"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'cmbYy
        '
        Me.cmbYy.DisplayMember = "Text"
        Me.cmbYy.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbYy.FormattingEnabled = True
        Me.cmbYy.ItemHeight = 16
        Me.cmbYy.Location = New System.Drawing.Point(70, 4)
        Me.cmbYy.Name = "cmbYy"
        Me.cmbYy.Size = New System.Drawing.Size(71, 22)
        Me.cmbYy.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbYy.TabIndex = 1
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(6, 4)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(65, 21)
        Me.LabelX2.TabIndex = 0
        Me.LabelX2.Text = "조회년월"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Splitter2
        '
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter2.Location = New System.Drawing.Point(0, 563)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(519, 2)
        Me.Splitter2.TabIndex = 1
        Me.Splitter2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.sprHistory)
        Me.Panel1.Controls.Add(Me.lblHistory)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 565)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(519, 308)
        Me.Panel1.TabIndex = 0
        '
        'sprHistory
        '
        Me.sprHistory.AccessibleDescription = "sprHistory, 상병과거력, Row 0, Column 0"
        Me.sprHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprHistory.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprHistory.Location = New System.Drawing.Point(0, 23)
        Me.sprHistory.Name = "sprHistory"
        Me.sprHistory.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprHistory_Sheet1, Me.sprHistory_Sheet2})
        Me.sprHistory.Size = New System.Drawing.Size(519, 285)
        Me.sprHistory.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprHistory.TabIndex = 1
        Me.sprHistory.TabStripInsertTab = False
        '
        'sprHistory_Sheet1
        '
        Me.sprHistory_Sheet1.Reset()
        Me.sprHistory_Sheet1.SheetName = "점검표과거력"
        Me.sprHistory_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprHistory_Sheet1.ColumnCount = 10
        Me.sprHistory_Sheet1.RowCount = 0
        Me.sprHistory_Sheet1.RowHeader.ColumnCount = 0
        Me.sprHistory_Sheet1.ActiveColumnIndex = -1
        Me.sprHistory_Sheet1.ActiveRowIndex = -1
        Me.sprHistory_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprHistory_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprHistory_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprHistory_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprHistory_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprHistory_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprHistory_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprHistory_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprHistory_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprHistory_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "작성일자"
        Me.sprHistory_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "입원일자"
        Me.sprHistory_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "시작일자"
        Me.sprHistory_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "유형"
        Me.sprHistory_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "ADL"
        Me.sprHistory_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "총점수"
        Me.sprHistory_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "수가코드"
        Me.sprHistory_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "수가명칭"
        Me.sprHistory_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "담당"
        Me.sprHistory_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "측정자"
        Me.sprHistory_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprHistory_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprHistory_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprHistory_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprHistory_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(0).Label = "작성일자"
        Me.sprHistory_Sheet1.Columns.Get(0).Locked = True
        Me.sprHistory_Sheet1.Columns.Get(0).Tag = "작성일자"
        Me.sprHistory_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(0).Width = 75.0!
        Me.sprHistory_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(1).Label = "입원일자"
        Me.sprHistory_Sheet1.Columns.Get(1).Locked = True
        Me.sprHistory_Sheet1.Columns.Get(1).Tag = "입원일자"
        Me.sprHistory_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(1).Width = 75.0!
        Me.sprHistory_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(2).Label = "시작일자"
        Me.sprHistory_Sheet1.Columns.Get(2).Locked = True
        Me.sprHistory_Sheet1.Columns.Get(2).Tag = "시작일자"
        Me.sprHistory_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(2).Width = 75.0!
        Me.sprHistory_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(3).Label = "유형"
        Me.sprHistory_Sheet1.Columns.Get(3).Locked = True
        Me.sprHistory_Sheet1.Columns.Get(3).Tag = "유형"
        Me.sprHistory_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(3).Width = 45.0!
        Me.sprHistory_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(4).Label = "ADL"
        Me.sprHistory_Sheet1.Columns.Get(4).Locked = True
        Me.sprHistory_Sheet1.Columns.Get(4).Tag = "ADL"
        Me.sprHistory_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(4).Width = 30.0!
        Me.sprHistory_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(5).Label = "총점수"
        Me.sprHistory_Sheet1.Columns.Get(5).Locked = True
        Me.sprHistory_Sheet1.Columns.Get(5).Tag = "총점수"
        Me.sprHistory_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(5).Width = 43.0!
        Me.sprHistory_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(6).Label = "수가코드"
        Me.sprHistory_Sheet1.Columns.Get(6).Locked = True
        Me.sprHistory_Sheet1.Columns.Get(6).Tag = "수가코드"
        Me.sprHistory_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(6).Width = 55.0!
        Me.sprHistory_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprHistory_Sheet1.Columns.Get(7).Label = "수가명칭"
        Me.sprHistory_Sheet1.Columns.Get(7).Locked = True
        Me.sprHistory_Sheet1.Columns.Get(7).Tag = "수가명칭"
        Me.sprHistory_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(7).Width = 170.0!
        Me.sprHistory_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(8).Label = "담당"
        Me.sprHistory_Sheet1.Columns.Get(8).Locked = True
        Me.sprHistory_Sheet1.Columns.Get(8).Tag = "담당"
        Me.sprHistory_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(8).Width = 45.0!
        Me.sprHistory_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(9).Label = "측정자"
        Me.sprHistory_Sheet1.Columns.Get(9).Locked = True
        Me.sprHistory_Sheet1.Columns.Get(9).Tag = "측정자"
        Me.sprHistory_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(9).Width = 105.0!
        Me.sprHistory_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.DefaultStyle.Locked = False
        Me.sprHistory_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprHistory_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprHistory_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprHistory_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprHistory_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprHistory_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprHistory_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprHistory_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprHistory_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprHistory_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprHistory_Sheet1.Protect = True
        Me.sprHistory_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprHistory_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprHistory_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprHistory_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprHistory_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprHistory_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprHistory_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprHistory_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprHistory_Sheet1.SheetCornerStyle.Locked = False
        Me.sprHistory_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprHistory_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprHistory_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprHistory_Sheet2
        '
        Me.sprHistory_Sheet2.Reset()
        Me.sprHistory_Sheet2.SheetName = "상병과거력"
        Me.sprHistory_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprHistory_Sheet2.ColumnCount = 3
        Me.sprHistory_Sheet2.RowCount = 1
        Me.sprHistory_Sheet2.RowHeader.ColumnCount = 0
        Me.sprHistory_Sheet2.ActiveColumnIndex = 1
        Me.sprHistory_Sheet2.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprHistory_Sheet2.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet2.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprHistory_Sheet2.ColumnFooter.DefaultStyle.Locked = False
        Me.sprHistory_Sheet2.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprHistory_Sheet2.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprHistory_Sheet2.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet2.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet2.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprHistory_Sheet2.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprHistory_Sheet2.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprHistory_Sheet2.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprHistory_Sheet2.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet2.ColumnHeader.Cells.Get(0, 0).Value = "코드"
        Me.sprHistory_Sheet2.ColumnHeader.Cells.Get(0, 1).Value = "명칭"
        Me.sprHistory_Sheet2.ColumnHeader.Cells.Get(0, 2).Value = "개시일자"
        Me.sprHistory_Sheet2.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet2.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprHistory_Sheet2.ColumnHeader.DefaultStyle.Locked = False
        Me.sprHistory_Sheet2.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprHistory_Sheet2.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprHistory_Sheet2.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet2.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet2.Columns.Get(0).CellType = TextCellType7
        Me.sprHistory_Sheet2.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprHistory_Sheet2.Columns.Get(0).Label = "코드"
        Me.sprHistory_Sheet2.Columns.Get(0).Locked = True
        Me.sprHistory_Sheet2.Columns.Get(0).Tag = "코드"
        Me.sprHistory_Sheet2.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet2.Columns.Get(1).CellType = TextCellType8
        Me.sprHistory_Sheet2.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprHistory_Sheet2.Columns.Get(1).Label = "명칭"
        Me.sprHistory_Sheet2.Columns.Get(1).Locked = True
        Me.sprHistory_Sheet2.Columns.Get(1).Tag = "명칭"
        Me.sprHistory_Sheet2.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet2.Columns.Get(1).Width = 365.0!
        Me.sprHistory_Sheet2.Columns.Get(2).CellType = TextCellType9
        Me.sprHistory_Sheet2.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprHistory_Sheet2.Columns.Get(2).Label = "개시일자"
        Me.sprHistory_Sheet2.Columns.Get(2).Locked = True
        Me.sprHistory_Sheet2.Columns.Get(2).Tag = "개시일자"
        Me.sprHistory_Sheet2.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet2.Columns.Get(2).Width = 75.0!
        Me.sprHistory_Sheet2.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.DefaultStyle.Locked = False
        Me.sprHistory_Sheet2.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprHistory_Sheet2.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprHistory_Sheet2.FilterBar.DefaultStyle.Locked = False
        Me.sprHistory_Sheet2.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprHistory_Sheet2.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprHistory_Sheet2.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet2.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprHistory_Sheet2.FilterBarHeaderStyle.Locked = False
        Me.sprHistory_Sheet2.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprHistory_Sheet2.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprHistory_Sheet2.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet2.Protect = True
        Me.sprHistory_Sheet2.RowHeader.Columns.Default.Resizable = False
        Me.sprHistory_Sheet2.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet2.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprHistory_Sheet2.RowHeader.DefaultStyle.Locked = False
        Me.sprHistory_Sheet2.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprHistory_Sheet2.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprHistory_Sheet2.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet2.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet2.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet2.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprHistory_Sheet2.SheetCornerStyle.Locked = False
        Me.sprHistory_Sheet2.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprHistory_Sheet2.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprHistory_Sheet2.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprHistory_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'lblHistory
        '
        '
        '
        '
        Me.lblHistory.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblHistory.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.lblHistory.BackgroundStyle.BackColorGradientAngle = 90
        Me.lblHistory.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblHistory.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHistory.Font = New System.Drawing.Font("돋움", 12.25!, System.Drawing.FontStyle.Bold)
        Me.lblHistory.Location = New System.Drawing.Point(0, 0)
        Me.lblHistory.Name = "lblHistory"
        Me.lblHistory.Size = New System.Drawing.Size(519, 23)
        Me.lblHistory.TabIndex = 0
        Me.lblHistory.Text = "점검표과거력"
        Me.lblHistory.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTop.Controls.Add(Me.btn환자군분류체계)
        Me.pnlTop.Controls.Add(Me.btnViewer)
        Me.pnlTop.Controls.Add(Me.chkNonAuto)
        Me.pnlTop.Controls.Add(Me.btnEMRCERT)
        Me.pnlTop.Controls.Add(Me.btnSkRead)
        Me.pnlTop.Controls.Add(Me.btnForm)
        Me.pnlTop.Controls.Add(Me.btnETC)
        Me.pnlTop.Controls.Add(Me.lblFIbYmd)
        Me.pnlTop.Controls.Add(Me.btnNS)
        Me.pnlTop.Controls.Add(Me.btnSave)
        Me.pnlTop.Controls.Add(Me.btnDelete)
        Me.pnlTop.Controls.Add(Me.btnCancel)
        Me.pnlTop.Controls.Add(Me.btnPrint)
        Me.pnlTop.Controls.Add(Me.btnPrtSet)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1430, 29)
        Me.pnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 60
        Me.pnlTop.Tag = "-a"
        '
        'btn환자군분류체계
        '
        Me.btn환자군분류체계.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn환자군분류체계.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn환자군분류체계.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn환자군분류체계.Font = New System.Drawing.Font("돋움", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn환자군분류체계.Location = New System.Drawing.Point(215, 0)
        Me.btn환자군분류체계.Name = "btn환자군분류체계"
        Me.btn환자군분류체계.Size = New System.Drawing.Size(73, 29)
        Me.btn환자군분류체계.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn환자군분류체계.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btn환자군분류체계.SymbolSize = 15.0!
        Me.btn환자군분류체계.TabIndex = 31
        Me.btn환자군분류체계.Text = "환자군" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "분류체계"
        '
        'btnViewer
        '
        Me.btnViewer.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnViewer.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnViewer.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnViewer.Location = New System.Drawing.Point(142, 0)
        Me.btnViewer.Name = "btnViewer"
        Me.btnViewer.Size = New System.Drawing.Size(73, 29)
        Me.btnViewer.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnViewer.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnViewer.TabIndex = 30
        Me.btnViewer.Text = "EMR뷰어"
        '
        'chkNonAuto
        '
        '
        '
        '
        Me.chkNonAuto.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkNonAuto.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkNonAuto.Enabled = False
        Me.chkNonAuto.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkNonAuto.Location = New System.Drawing.Point(700, 0)
        Me.chkNonAuto.Name = "chkNonAuto"
        Me.chkNonAuto.Size = New System.Drawing.Size(81, 29)
        Me.chkNonAuto.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkNonAuto.TabIndex = 27
        Me.chkNonAuto.Text = "수동점검"
        Me.chkNonAuto.TextColor = System.Drawing.Color.Red
        Me.chkNonAuto.Visible = False
        '
        'btnEMRCERT
        '
        Me.btnEMRCERT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEMRCERT.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnEMRCERT.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnEMRCERT.Location = New System.Drawing.Point(781, 0)
        Me.btnEMRCERT.Name = "btnEMRCERT"
        Me.btnEMRCERT.Size = New System.Drawing.Size(80, 29)
        Me.btnEMRCERT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnEMRCERT.Symbol = "59624"
        Me.btnEMRCERT.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnEMRCERT.SymbolSize = 15.0!
        Me.btnEMRCERT.TabIndex = 29
        Me.btnEMRCERT.Text = "인증서"
        Me.btnEMRCERT.Visible = False
        '
        'btnSkRead
        '
        Me.btnSkRead.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSkRead.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnSkRead.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSkRead.Location = New System.Drawing.Point(861, 0)
        Me.btnSkRead.Name = "btnSkRead"
        Me.btnSkRead.Size = New System.Drawing.Size(70, 29)
        Me.btnSkRead.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSkRead.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF02D)
        Me.btnSkRead.SymbolSize = 15.0!
        Me.btnSkRead.TabIndex = 28
        Me.btnSkRead.Text = "상병"
        '
        'btnForm
        '
        Me.btnForm.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnForm.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnForm.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnForm.Location = New System.Drawing.Point(71, 0)
        Me.btnForm.Name = "btnForm"
        Me.btnForm.Size = New System.Drawing.Size(71, 29)
        Me.btnForm.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnForm.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnFormList})
        Me.btnForm.SubItemsExpandWidth = 25
        Me.btnForm.TabIndex = 27
        Me.btnForm.Text = "서식"
        '
        'btnFormList
        '
        Me.btnFormList.GlobalItem = False
        Me.btnFormList.Name = "btnFormList"
        Me.btnFormList.Text = "서식리스트"
        '
        'btnETC
        '
        Me.btnETC.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnETC.AutoExpandOnClick = True
        Me.btnETC.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnETC.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnETC.Location = New System.Drawing.Point(0, 0)
        Me.btnETC.Name = "btnETC"
        Me.btnETC.Size = New System.Drawing.Size(71, 29)
        Me.btnETC.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnETC.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.환자평가표제출자료생성, Me.점검표통계, Me.간호기록통계, Me.적정성평가, Me.btnAnalysisProgram, Me.btnEvaluationList})
        Me.btnETC.TabIndex = 26
        Me.btnETC.Text = "기타"
        '
        '환자평가표제출자료생성
        '
        Me.환자평가표제출자료생성.GlobalItem = False
        Me.환자평가표제출자료생성.Name = "환자평가표제출자료생성"
        Me.환자평가표제출자료생성.Text = "환자평가표제출자료생성"
        '
        '점검표통계
        '
        Me.점검표통계.GlobalItem = False
        Me.점검표통계.Name = "점검표통계"
        Me.점검표통계.Text = "점검표통계"
        '
        '간호기록통계
        '
        Me.간호기록통계.GlobalItem = False
        Me.간호기록통계.Name = "간호기록통계"
        Me.간호기록통계.Text = "간호기록통계"
        '
        '적정성평가
        '
        Me.적정성평가.GlobalItem = False
        Me.적정성평가.Name = "적정성평가"
        Me.적정성평가.Text = "적정성 평가"
        Me.적정성평가.Visible = False
        '
        'btnAnalysisProgram
        '
        Me.btnAnalysisProgram.GlobalItem = False
        Me.btnAnalysisProgram.Name = "btnAnalysisProgram"
        Me.btnAnalysisProgram.Text = "장기요양점검표 분석"
        '
        'btnEvaluationList
        '
        Me.btnEvaluationList.GlobalItem = False
        Me.btnEvaluationList.Name = "btnEvaluationList"
        Me.btnEvaluationList.Text = "요양병원 적정성 평가"
        Me.btnEvaluationList.Visible = False
        '
        'lblFIbYmd
        '
        '
        '
        '
        Me.lblFIbYmd.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblFIbYmd.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblFIbYmd.BackgroundStyle.BorderBottomWidth = 1
        Me.lblFIbYmd.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblFIbYmd.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblFIbYmd.BackgroundStyle.BorderLeftWidth = 1
        Me.lblFIbYmd.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblFIbYmd.BackgroundStyle.BorderRightWidth = 1
        Me.lblFIbYmd.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblFIbYmd.BackgroundStyle.BorderTopWidth = 1
        Me.lblFIbYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblFIbYmd.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblFIbYmd.Location = New System.Drawing.Point(293, 2)
        Me.lblFIbYmd.Name = "lblFIbYmd"
        Me.lblFIbYmd.Size = New System.Drawing.Size(117, 21)
        Me.lblFIbYmd.TabIndex = 25
        Me.lblFIbYmd.TextAlignment = System.Drawing.StringAlignment.Center
        Me.lblFIbYmd.Visible = False
        '
        'btnNS
        '
        Me.btnNS.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnNS.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnNS.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnNS.Location = New System.Drawing.Point(931, 0)
        Me.btnNS.Name = "btnNS"
        Me.btnNS.Size = New System.Drawing.Size(70, 29)
        Me.btnNS.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnNS.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0FE)
        Me.btnNS.SymbolSize = 15.0!
        Me.btnNS.TabIndex = 9
        Me.btnNS.Text = "간호&N"
        '
        'btnSave
        '
        Me.btnSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSave.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSave.Location = New System.Drawing.Point(1001, 0)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(70, 29)
        Me.btnSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSave.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0C7)
        Me.btnSave.SymbolSize = 15.0!
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "저장&S"
        '
        'btnDelete
        '
        Me.btnDelete.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDelete.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnDelete.Location = New System.Drawing.Point(1071, 0)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlD)
        Me.btnDelete.Size = New System.Drawing.Size(70, 29)
        Me.btnDelete.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDelete.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF014)
        Me.btnDelete.SymbolSize = 15.0!
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "삭제"
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.Location = New System.Drawing.Point(1141, 0)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(70, 29)
        Me.btnCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnCancel.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF01E)
        Me.btnCancel.SymbolSize = 15.0!
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "취소&C"
        '
        'btnPrint
        '
        Me.btnPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPrint.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPrint.Location = New System.Drawing.Point(1211, 0)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(70, 29)
        Me.btnPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnPrint.Symbol = "58709"
        Me.btnPrint.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnPrint.SymbolSize = 15.0!
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "출력&P"
        '
        'btnPrtSet
        '
        Me.btnPrtSet.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPrtSet.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnPrtSet.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPrtSet.Location = New System.Drawing.Point(1281, 0)
        Me.btnPrtSet.Name = "btnPrtSet"
        Me.btnPrtSet.Size = New System.Drawing.Size(70, 29)
        Me.btnPrtSet.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnPrtSet.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF013)
        Me.btnPrtSet.SymbolSize = 15.0!
        Me.btnPrtSet.TabIndex = 1
        Me.btnPrtSet.Text = "설정&T"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(1351, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(79, 29)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btn화면저장, Me.btn화면초기화})
        Me.btnExit.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 0
        Me.btnExit.Text = "종료&X"
        '
        'btn화면저장
        '
        Me.btn화면저장.GlobalItem = False
        Me.btn화면저장.Name = "btn화면저장"
        Me.btn화면저장.Text = "화면저장"
        '
        'btn화면초기화
        '
        Me.btn화면초기화.GlobalItem = False
        Me.btn화면초기화.Name = "btn화면초기화"
        Me.btn화면초기화.Text = "화면 초기화"
        '
        'FrmLtcDrgMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1430, 902)
        Me.Controls.Add(Me.pnlBody)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(2500, 1500)
        Me.Name = "FrmLtcDrgMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "장기요양점검표"
        Me.ContextMenu.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        CType(Me.tabDRG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDRG.ResumeLayout(False)
        Me.pnlSubTop.ResumeLayout(False)
        Me.pnlSubTop.PerformLayout()
        CType(Me.dtiBeginYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpYmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.sprIbList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprIbList_입원리스트, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprIbList_장기요양점검표, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.sprHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprHistory_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprHistory_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
