Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLtcDRGComp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLtcDRGComp))
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.pnlSubTop = New System.Windows.Forms.Panel()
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
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.lblChart = New DevComponents.DotNetBar.LabelX()
        Me.lblYuhyung = New DevComponents.DotNetBar.LabelX()
        Me.tabDRG = New DevComponents.DotNetBar.TabControl()
        Me.pnl환자평가표 = New DevComponents.DotNetBar.TabControlPanel()
        Me.tabi환자평가표 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnl패혈증점검표 = New DevComponents.DotNetBar.TabControlPanel()
        Me.tabi패혈증점검표 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnl폐렴점검표 = New DevComponents.DotNetBar.TabControlPanel()
        Me.tabi폐렴점검표 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.tabi체내출혈점검표 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnl체내출혈점검표 = New DevComponents.DotNetBar.TabControlPanel()
        Me.PanelEx1.SuspendLayout()
        Me.pnlSubTop.SuspendLayout()
        CType(Me.dtpYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabDRG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDRG.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx1.Controls.Add(Me.btnExit)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(701, 33)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 1
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(631, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(70, 33)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnExit.Symbol = ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 32
        Me.btnExit.Text = "종료&X"
        '
        'pnlSubTop
        '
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
        Me.pnlSubTop.Controls.Add(Me.LabelX3)
        Me.pnlSubTop.Controls.Add(Me.LabelX4)
        Me.pnlSubTop.Controls.Add(Me.LabelX12)
        Me.pnlSubTop.Controls.Add(Me.LabelX13)
        Me.pnlSubTop.Controls.Add(Me.lblChart)
        Me.pnlSubTop.Controls.Add(Me.lblYuhyung)
        Me.pnlSubTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSubTop.Location = New System.Drawing.Point(0, 33)
        Me.pnlSubTop.Name = "pnlSubTop"
        Me.pnlSubTop.Size = New System.Drawing.Size(701, 55)
        Me.pnlSubTop.TabIndex = 28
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
        Me.lblByungSil.Location = New System.Drawing.Point(523, 29)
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
        Me.dtpYmd.AllowEmptyState = False
        '
        '
        '
        Me.dtpYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtpYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.dtpYmd.ButtonDropDown.Visible = True
        Me.dtpYmd.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtpYmd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Left
        Me.dtpYmd.IsPopupCalendarOpen = False
        Me.dtpYmd.Location = New System.Drawing.Point(64, 29)
        '
        '
        '
        Me.dtpYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpYmd.MonthCalendar.ClearButtonVisible = True
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpYmd.MonthCalendar.DaySize = New System.Drawing.Size(27, 20)
        Me.dtpYmd.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.dtpYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtpYmd.Name = "dtpYmd"
        Me.dtpYmd.Size = New System.Drawing.Size(137, 21)
        Me.dtpYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.dtpYmd.TabIndex = 25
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
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(6, 29)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(55, 21)
        Me.LabelX3.TabIndex = 5
        Me.LabelX3.Text = "작성일자"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX4
        '
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX4.Location = New System.Drawing.Point(207, 29)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(55, 21)
        Me.LabelX4.TabIndex = 6
        Me.LabelX4.Text = "입원일자"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX12
        '
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX12.Location = New System.Drawing.Point(349, 29)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(55, 21)
        Me.LabelX12.TabIndex = 7
        Me.LabelX12.Text = "시작일자"
        Me.LabelX12.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX13
        '
        '
        '
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX13.Location = New System.Drawing.Point(491, 29)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(33, 21)
        Me.LabelX13.TabIndex = 8
        Me.LabelX13.Text = "병동"
        Me.LabelX13.TextAlignment = System.Drawing.StringAlignment.Far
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
        'tabDRG
        '
        Me.tabDRG.BackColor = System.Drawing.Color.Transparent
        Me.tabDRG.CanReorderTabs = True
        Me.tabDRG.Controls.Add(Me.pnl체내출혈점검표)
        Me.tabDRG.Controls.Add(Me.pnl환자평가표)
        Me.tabDRG.Controls.Add(Me.pnl폐렴점검표)
        Me.tabDRG.Controls.Add(Me.pnl패혈증점검표)
        Me.tabDRG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabDRG.Location = New System.Drawing.Point(0, 88)
        Me.tabDRG.Name = "tabDRG"
        Me.tabDRG.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tabDRG.SelectedTabIndex = 0
        Me.tabDRG.Size = New System.Drawing.Size(701, 773)
        Me.tabDRG.TabIndex = 32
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
        Me.pnl환자평가표.Size = New System.Drawing.Size(701, 747)
        '
        '
        '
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
        'pnl패혈증점검표
        '
        Me.pnl패혈증점검표.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl패혈증점검표.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl패혈증점검표.Location = New System.Drawing.Point(0, 26)
        Me.pnl패혈증점검표.Name = "pnl패혈증점검표"
        Me.pnl패혈증점검표.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl패혈증점검표.Size = New System.Drawing.Size(701, 747)
        '
        '
        '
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
        'pnl폐렴점검표
        '
        Me.pnl폐렴점검표.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl폐렴점검표.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl폐렴점검표.Location = New System.Drawing.Point(0, 26)
        Me.pnl폐렴점검표.Name = "pnl폐렴점검표"
        Me.pnl폐렴점검표.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl폐렴점검표.Size = New System.Drawing.Size(701, 747)
        '
        '
        '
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
        'tabi체내출혈점검표
        '
        Me.tabi체내출혈점검표.AttachedControl = Me.pnl체내출혈점검표
        Me.tabi체내출혈점검표.Name = "tabi체내출혈점검표"
        Me.tabi체내출혈점검표.Text = "체내출혈점검표"
        '
        'pnl체내출혈점검표
        '
        Me.pnl체내출혈점검표.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl체내출혈점검표.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl체내출혈점검표.Location = New System.Drawing.Point(0, 26)
        Me.pnl체내출혈점검표.Name = "pnl체내출혈점검표"
        Me.pnl체내출혈점검표.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl체내출혈점검표.Size = New System.Drawing.Size(701, 747)
        '
        '
        '
        Me.pnl체내출혈점검표.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.pnl체내출혈점검표.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.pnl체내출혈점검표.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnl체내출혈점검표.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.pnl체내출혈점검표.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnl체내출혈점검표.Style.GradientAngle = 90
        Me.pnl체내출혈점검표.TabIndex = 16
        Me.pnl체내출혈점검표.TabItem = Me.tabi체내출혈점검표
        '
        'FrmLtcDRGComp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(701, 861)
        Me.Controls.Add(Me.tabDRG)
        Me.Controls.Add(Me.pnlSubTop)
        Me.Controls.Add(Me.PanelEx1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(2500, 1500)
        Me.Name = "FrmLtcDRGComp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "점검표 비교분석"
        Me.PanelEx1.ResumeLayout(False)
        Me.pnlSubTop.ResumeLayout(False)
        CType(Me.dtpYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabDRG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDRG.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents pnlSubTop As Panel
    Friend WithEvents lblByungSil As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblStartYmd As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblIbymd As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNai As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSex As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSuname As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtpYmd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblChart As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblYuhyung As DevComponents.DotNetBar.LabelX
    Friend WithEvents tabDRG As DevComponents.DotNetBar.TabControl
    Friend WithEvents pnl환자평가표 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi환자평가표 As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnl패혈증점검표 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi패혈증점검표 As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnl폐렴점검표 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi폐렴점검표 As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnl체내출혈점검표 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi체내출혈점검표 As DevComponents.DotNetBar.TabItem
End Class
End Namespace
