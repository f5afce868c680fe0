Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLtcDRGNsSelectKeword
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
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim FlatColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType1 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFilterBarHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim FlatColumnFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim NamedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatRowHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim NamedStyle6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType1 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim SpreadSkin1 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim NamedStyle8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim FlatColumnFooterRenderer2 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim NamedStyle9 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim FlatColumnHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim NamedStyle10 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle11 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType2 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim NamedStyle12 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType2 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle13 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFilterBarHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatFocusIndicatorRenderer1 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer(CType(2, Byte), System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.White)
        Dim FlatInterfaceRenderer1 As FarPoint.Win.Spread.FlatInterfaceRenderer = New FarPoint.Win.Spread.FlatInterfaceRenderer()
        Dim NamedStyle14 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatRowHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim StatusBarSkin1 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim ComboBoxCellType1 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComplexBorder1 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Dim ComboBoxCellType2 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType3 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType4 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType5 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType6 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType7 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType8 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType9 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComboBoxCellType10 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType11 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType12 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType13 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType14 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType15 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType16 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType17 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType18 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType19 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType20 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType21 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType22 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType23 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComboBoxCellType24 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim DateTimeCellType1 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLtcDRGNsSelectKeword))
        Dim RichTextCellType1 As FarPoint.Win.Spread.CellType.RichTextCellType = New FarPoint.Win.Spread.CellType.RichTextCellType()
        Dim RichTextCellType2 As FarPoint.Win.Spread.CellType.RichTextCellType = New FarPoint.Win.Spread.CellType.RichTextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnKeywordSetting = New DevComponents.DotNetBar.ButtonX()
        Me.txtSelect = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblSelect = New System.Windows.Forms.Label()
        Me.btnAdd = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.txtKeyWord = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtiEymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtiSymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sprMenu = New FarPoint.Win.Spread.FpSpread()
        Me.sprMenu_C5 = New FarPoint.Win.Spread.SheetView()
        Me.sprMenu_과거내역 = New FarPoint.Win.Spread.SheetView()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_당일내역 = New FarPoint.Win.Spread.SheetView()
        Me.sprList_과거내역 = New FarPoint.Win.Spread.SheetView()
        Me.Panel1.SuspendLayout()
        CType(Me.dtiEymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtiSymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprMenu_C5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprMenu_과거내역, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_당일내역, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_과거내역, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnKeywordSetting)
        Me.Panel1.Controls.Add(Me.txtSelect)
        Me.Panel1.Controls.Add(Me.lblSelect)
        Me.Panel1.Controls.Add(Me.btnAdd)
        Me.Panel1.Controls.Add(Me.btnExit)
        Me.Panel1.Controls.Add(Me.txtKeyWord)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.dtiEymd)
        Me.Panel1.Controls.Add(Me.dtiSymd)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1088, 37)
        Me.Panel1.TabIndex = 0
        '
        'btnKeywordSetting
        '
        Me.btnKeywordSetting.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnKeywordSetting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKeywordSetting.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnKeywordSetting.Location = New System.Drawing.Point(950, 3)
        Me.btnKeywordSetting.Name = "btnKeywordSetting"
        Me.btnKeywordSetting.Size = New System.Drawing.Size(66, 31)
        Me.btnKeywordSetting.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnKeywordSetting.Symbol = ChrW(&HF013)
        Me.btnKeywordSetting.SymbolColor = System.Drawing.Color.Maroon
        Me.btnKeywordSetting.SymbolSize = 15.0!
        Me.btnKeywordSetting.TabIndex = 98
        Me.btnKeywordSetting.Text = "설정"
        '
        'txtSelect
        '
        Me.txtSelect.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtSelect.Border.Class = "TextBoxBorder"
        Me.txtSelect.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSelect.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSelect.Location = New System.Drawing.Point(78, 8)
        Me.txtSelect.Name = "txtSelect"
        Me.txtSelect.PreventEnterBeep = True
        Me.txtSelect.ReadOnly = True
        Me.txtSelect.Size = New System.Drawing.Size(152, 21)
        Me.txtSelect.TabIndex = 27
        '
        'lblSelect
        '
        Me.lblSelect.AutoSize = True
        Me.lblSelect.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSelect.Location = New System.Drawing.Point(12, 10)
        Me.lblSelect.Name = "lblSelect"
        Me.lblSelect.Size = New System.Drawing.Size(60, 17)
        Me.lblSelect.TabIndex = 26
        Me.lblSelect.Text = "선택항목"
        '
        'btnAdd
        '
        Me.btnAdd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnAdd.Location = New System.Drawing.Point(882, 3)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(66, 31)
        Me.btnAdd.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnAdd.Symbol = ChrW(&HF00C)
        Me.btnAdd.SymbolSize = 15.0!
        Me.btnAdd.TabIndex = 25
        Me.btnAdd.Text = "적용"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Location = New System.Drawing.Point(1018, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(66, 31)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.btnExit.Symbol = ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 22
        Me.btnExit.Text = "종료"
        '
        'txtKeyWord
        '
        '
        '
        '
        Me.txtKeyWord.Border.Class = "TextBoxBorder"
        Me.txtKeyWord.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtKeyWord.ButtonCustom.Symbol = ChrW(&HF002)
        Me.txtKeyWord.ButtonCustom.SymbolColor = System.Drawing.Color.Blue
        Me.txtKeyWord.ButtonCustom.Visible = True
        Me.txtKeyWord.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtKeyWord.Location = New System.Drawing.Point(600, 8)
        Me.txtKeyWord.Name = "txtKeyWord"
        Me.txtKeyWord.PreventEnterBeep = True
        Me.txtKeyWord.Size = New System.Drawing.Size(276, 21)
        Me.txtKeyWord.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.Location = New System.Drawing.Point(521, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 17)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "검색키워드"
        '
        'dtiEymd
        '
        Me.dtiEymd.AllowEmptyState = False
        '
        '
        '
        Me.dtiEymd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiEymd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiEymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiEymd.ButtonDropDown.Visible = True
        Me.dtiEymd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtiEymd.IsPopupCalendarOpen = False
        Me.dtiEymd.Location = New System.Drawing.Point(397, 8)
        '
        '
        '
        Me.dtiEymd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiEymd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiEymd.MonthCalendar.ClearButtonVisible = True
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiEymd.MonthCalendar.DisplayMonth = New Date(2019, 10, 1, 0, 0, 0, 0)
        Me.dtiEymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = CType(52, DevComponents.DotNetBar.eColorSchemePart)
        Me.dtiEymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiEymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.dtiEymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiEymd.MonthCalendar.TodayButtonVisible = True
        Me.dtiEymd.Name = "dtiEymd"
        Me.dtiEymd.Size = New System.Drawing.Size(118, 21)
        Me.dtiEymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.dtiEymd.TabIndex = 19
        Me.dtiEymd.Value = New Date(2019, 10, 29, 17, 47, 23, 0)
        '
        'dtiSymd
        '
        Me.dtiSymd.AllowEmptyState = False
        '
        '
        '
        Me.dtiSymd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiSymd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiSymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiSymd.ButtonDropDown.Visible = True
        Me.dtiSymd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtiSymd.IsPopupCalendarOpen = False
        Me.dtiSymd.Location = New System.Drawing.Point(276, 8)
        '
        '
        '
        Me.dtiSymd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiSymd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiSymd.MonthCalendar.ClearButtonVisible = True
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiSymd.MonthCalendar.DisplayMonth = New Date(2019, 10, 1, 0, 0, 0, 0)
        Me.dtiSymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = CType(52, DevComponents.DotNetBar.eColorSchemePart)
        Me.dtiSymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiSymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.dtiSymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiSymd.MonthCalendar.TodayButtonVisible = True
        Me.dtiSymd.Name = "dtiSymd"
        Me.dtiSymd.Size = New System.Drawing.Size(118, 21)
        Me.dtiSymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.dtiSymd.TabIndex = 18
        Me.dtiSymd.Value = New Date(2019, 10, 29, 17, 47, 23, 39)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.Location = New System.Drawing.Point(236, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 17)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "기간"
        '
        'sprMenu
        '
        Me.sprMenu.AccessibleDescription = "sprMenu, C5, Row 0, Column 0"
        Me.sprMenu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprMenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.sprMenu.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprMenu.Location = New System.Drawing.Point(0, 37)
        Me.sprMenu.Name = "sprMenu"
        NamedStyle1.BackColor = System.Drawing.Color.White
        NamedStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.Font = Nothing
        FlatColumnHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.NotSet
        FlatColumnHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.Name = Nothing
        FlatColumnHeaderRenderer1.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.NotSet
        NamedStyle1.Renderer = FlatColumnHeaderRenderer1
        NamedStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle2.BackColor = System.Drawing.Color.White
        FilterBarCellType1.FormatString = ""
        NamedStyle2.CellType = FilterBarCellType1
        NamedStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle2.Renderer = FilterBarCellType1
        NamedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle3.BackColor = System.Drawing.Color.White
        NamedStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatFilterBarHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.Font = Nothing
        FlatFilterBarHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.NotSet
        FlatFilterBarHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.Name = Nothing
        FlatFilterBarHeaderRenderer1.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.NotSet
        NamedStyle3.Renderer = FlatFilterBarHeaderRenderer1
        NamedStyle3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle4.BackColor = System.Drawing.Color.White
        NamedStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle4.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnFooterRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer1.BackColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.Font = Nothing
        FlatColumnFooterRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.NotSet
        FlatColumnFooterRenderer1.LightColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.Name = Nothing
        FlatColumnFooterRenderer1.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.NotSet
        NamedStyle4.Renderer = FlatColumnFooterRenderer1
        NamedStyle4.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle5.BackColor = System.Drawing.Color.White
        NamedStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle5.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatRowHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.Font = Nothing
        FlatRowHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.NotSet
        FlatRowHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.Name = Nothing
        FlatRowHeaderRenderer1.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.NotSet
        NamedStyle5.Renderer = FlatRowHeaderRenderer1
        NamedStyle5.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle6.BackColor = System.Drawing.Color.White
        NamedStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle6.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle6.Renderer = FlatCornerHeaderRenderer1
        NamedStyle6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle7.BackColor = System.Drawing.SystemColors.Window
        NamedStyle7.CellType = GeneralCellType1
        NamedStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle7.Renderer = GeneralCellType1
        NamedStyle7.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprMenu.PaintActiveCellInSelection = True
        Me.sprMenu.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprMenu_C5, Me.sprMenu_과거내역})
        Me.sprMenu.Size = New System.Drawing.Size(139, 724)
        NamedStyle8.BackColor = System.Drawing.Color.White
        NamedStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle8.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnFooterRenderer2.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer2.BackColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer2.BackColor2 = System.Drawing.Color.Empty
        FlatColumnFooterRenderer2.DarkColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer2.Font = Nothing
        FlatColumnFooterRenderer2.ForeColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer2.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.NotSet
        FlatColumnFooterRenderer2.LightColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer2.Name = Nothing
        FlatColumnFooterRenderer2.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer2.VerticalAlignment = FarPoint.Win.VerticalAlignment.NotSet
        NamedStyle8.Renderer = FlatColumnFooterRenderer2
        NamedStyle8.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle8.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.ColumnFooterDefaultStyle = NamedStyle8
        NamedStyle9.BackColor = System.Drawing.Color.White
        NamedStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle9.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnHeaderRenderer2.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer2.BackColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer2.BackColor2 = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer2.DarkColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer2.Font = Nothing
        FlatColumnHeaderRenderer2.ForeColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer2.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.NotSet
        FlatColumnHeaderRenderer2.LightColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer2.Name = Nothing
        FlatColumnHeaderRenderer2.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer2.VerticalAlignment = FarPoint.Win.VerticalAlignment.NotSet
        NamedStyle9.Renderer = FlatColumnHeaderRenderer2
        NamedStyle9.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle9.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.ColumnHeaderDefaultStyle = NamedStyle9
        NamedStyle10.BackColor = System.Drawing.Color.White
        NamedStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle10.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle10.Renderer = FlatCornerHeaderRenderer2
        NamedStyle10.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle10.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.CornerDefaultStyle = NamedStyle10
        NamedStyle11.BackColor = System.Drawing.SystemColors.Window
        NamedStyle11.CellType = GeneralCellType2
        NamedStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle11.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle11.Renderer = GeneralCellType2
        NamedStyle11.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle11.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.DefaultStyle = NamedStyle11
        NamedStyle12.BackColor = System.Drawing.Color.White
        FilterBarCellType2.FormatString = ""
        NamedStyle12.CellType = FilterBarCellType2
        NamedStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle12.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle12.Renderer = FilterBarCellType2
        NamedStyle12.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle12.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.FilterBarDefaultStyle = NamedStyle12
        NamedStyle13.BackColor = System.Drawing.Color.White
        NamedStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle13.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatFilterBarHeaderRenderer2.BackColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer2.BackColor2 = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer2.DarkColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer2.Font = Nothing
        FlatFilterBarHeaderRenderer2.ForeColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer2.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.NotSet
        FlatFilterBarHeaderRenderer2.LightColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer2.Name = Nothing
        FlatFilterBarHeaderRenderer2.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer2.VerticalAlignment = FarPoint.Win.VerticalAlignment.NotSet
        NamedStyle13.Renderer = FlatFilterBarHeaderRenderer2
        NamedStyle13.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle13.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.FilterBarHeaderDefaultStyle = NamedStyle13
        FlatFocusIndicatorRenderer1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        SpreadSkin1.FocusRenderer = FlatFocusIndicatorRenderer1
        FlatInterfaceRenderer1.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        FlatInterfaceRenderer1.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatInterfaceRenderer1.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        SpreadSkin1.InterfaceRenderer = FlatInterfaceRenderer1
        SpreadSkin1.Name = "CustomSkin2"
        NamedStyle14.BackColor = System.Drawing.Color.White
        NamedStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle14.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatRowHeaderRenderer2.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer2.BackColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer2.BackColor2 = System.Drawing.Color.Empty
        FlatRowHeaderRenderer2.DarkColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer2.Font = Nothing
        FlatRowHeaderRenderer2.ForeColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer2.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.NotSet
        FlatRowHeaderRenderer2.LightColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer2.Name = Nothing
        FlatRowHeaderRenderer2.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer2.VerticalAlignment = FarPoint.Win.VerticalAlignment.NotSet
        NamedStyle14.Renderer = FlatRowHeaderRenderer2
        NamedStyle14.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle14.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.RowHeaderDefaultStyle = NamedStyle14
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        SpreadSkin1.ScrollBarRenderer = FlatScrollBarRenderer1
        SpreadSkin1.SelectionRenderer = New FarPoint.Win.Spread.GradientSelectionRenderer(System.Drawing.Color.Blue, System.Drawing.Color.White, System.Drawing.Drawing2D.LinearGradientMode.Vertical, 50)
        StatusBarSkin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        StatusBarSkin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        StatusBarSkin1.ForeColor = System.Drawing.Color.White
        StatusBarSkin1.Name = "Office2016White"
        StatusBarSkin1.ZoomButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin1.ZoomSliderColor = System.Drawing.Color.White
        StatusBarSkin1.ZoomSliderHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin1.ZoomSliderTrackColor = System.Drawing.Color.White
        SpreadSkin1.StatusBarSkin = StatusBarSkin1
        Me.sprMenu.Skin = SpreadSkin1
        Me.sprMenu.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle1, NamedStyle2, NamedStyle3, NamedStyle4, NamedStyle5, NamedStyle6, NamedStyle7})
        Me.sprMenu.TabIndex = 96
        Me.sprMenu.TabStrip.ButtonPolicy = FarPoint.Win.Spread.TabStripButtonPolicy.Always
        Me.sprMenu.TabStripInsertTab = False
        Me.sprMenu.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        Me.sprMenu.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprMenu_C5
        '
        Me.sprMenu_C5.Reset()
        Me.sprMenu_C5.SheetName = "C5"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprMenu_C5.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprMenu_C5.ColumnCount = 2
        Me.sprMenu_C5.ColumnHeader.RowCount = 0
        Me.sprMenu_C5.RowCount = 28
        Me.sprMenu_C5.RowHeader.ColumnCount = 0
        Me.sprMenu_C5.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprMenu_C5.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprMenu_C5.Cells.Get(0, 0).Font = Nothing
        Me.sprMenu_C5.Cells.Get(0, 0).ForeColor = System.Drawing.Color.Red
        Me.sprMenu_C5.Cells.Get(0, 0).Locked = True
        Me.sprMenu_C5.Cells.Get(0, 0).Tag = "a"
        Me.sprMenu_C5.Cells.Get(0, 0).Value = "a. 망상"
        Me.sprMenu_C5.Cells.Get(1, 0).Locked = True
        ComboBoxCellType1.AllowEditorVerticalAlign = True
        ComboBoxCellType1.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType1.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType1.ItemData = New String() {"0", "1", "2", "3"}
        ComboBoxCellType1.Items = New String() {"0. 없음", "1. 가끔", "2. 자주", "3. 매우자주"}
        Me.sprMenu_C5.Cells.Get(1, 1).CellType = ComboBoxCellType1
        Me.sprMenu_C5.Cells.Get(1, 1).Tag = "a_cmb"
        Me.sprMenu_C5.Cells.Get(2, 0).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(2, 0).ColumnSpan = 2
        Me.sprMenu_C5.Cells.Get(2, 0).Font = Nothing
        Me.sprMenu_C5.Cells.Get(2, 0).ForeColor = System.Drawing.Color.Red
        Me.sprMenu_C5.Cells.Get(2, 0).Locked = True
        Me.sprMenu_C5.Cells.Get(2, 0).Tag = "b"
        Me.sprMenu_C5.Cells.Get(2, 0).Value = "b. 환각"
        Me.sprMenu_C5.Cells.Get(2, 1).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(3, 0).Locked = True
        ComboBoxCellType2.AllowEditorVerticalAlign = True
        ComboBoxCellType2.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType2.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType2.ItemData = New String() {"0", "1", "2", "3"}
        ComboBoxCellType2.Items = New String() {"0. 없음", "1. 가끔", "2. 자주", "3. 매우자주"}
        Me.sprMenu_C5.Cells.Get(3, 1).CellType = ComboBoxCellType2
        Me.sprMenu_C5.Cells.Get(3, 1).Tag = "b_cmb"
        Me.sprMenu_C5.Cells.Get(4, 0).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(4, 0).ColumnSpan = 2
        Me.sprMenu_C5.Cells.Get(4, 0).Font = Nothing
        Me.sprMenu_C5.Cells.Get(4, 0).ForeColor = System.Drawing.Color.Red
        Me.sprMenu_C5.Cells.Get(4, 0).Locked = True
        Me.sprMenu_C5.Cells.Get(4, 0).Tag = "c"
        Me.sprMenu_C5.Cells.Get(4, 0).Value = "c. 초조/공격성"
        Me.sprMenu_C5.Cells.Get(4, 1).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(5, 0).Locked = True
        ComboBoxCellType3.AllowEditorVerticalAlign = True
        ComboBoxCellType3.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType3.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType3.ItemData = New String() {"0", "1", "2", "3"}
        ComboBoxCellType3.Items = New String() {"0. 없음", "1. 가끔", "2. 자주", "3. 매우자주"}
        Me.sprMenu_C5.Cells.Get(5, 1).CellType = ComboBoxCellType3
        Me.sprMenu_C5.Cells.Get(5, 1).Tag = "c_cmb"
        Me.sprMenu_C5.Cells.Get(6, 0).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(6, 0).ColumnSpan = 2
        Me.sprMenu_C5.Cells.Get(6, 0).Font = Nothing
        Me.sprMenu_C5.Cells.Get(6, 0).ForeColor = System.Drawing.Color.Green
        Me.sprMenu_C5.Cells.Get(6, 0).Locked = True
        Me.sprMenu_C5.Cells.Get(6, 0).Tag = "d"
        Me.sprMenu_C5.Cells.Get(6, 0).Value = "d. 우울/낙담"
        Me.sprMenu_C5.Cells.Get(6, 1).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(7, 0).Locked = True
        ComboBoxCellType4.AllowEditorVerticalAlign = True
        ComboBoxCellType4.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType4.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType4.ItemData = New String() {"0", "1", "2", "3"}
        ComboBoxCellType4.Items = New String() {"0. 없음", "1. 가끔", "2. 자주", "3. 매우자주"}
        Me.sprMenu_C5.Cells.Get(7, 1).CellType = ComboBoxCellType4
        Me.sprMenu_C5.Cells.Get(7, 1).Tag = "d_cmb"
        Me.sprMenu_C5.Cells.Get(8, 0).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(8, 0).ColumnSpan = 2
        Me.sprMenu_C5.Cells.Get(8, 0).Font = Nothing
        Me.sprMenu_C5.Cells.Get(8, 0).ForeColor = System.Drawing.Color.Green
        Me.sprMenu_C5.Cells.Get(8, 0).Locked = True
        Me.sprMenu_C5.Cells.Get(8, 0).Tag = "e"
        Me.sprMenu_C5.Cells.Get(8, 0).Value = "e. 불안"
        Me.sprMenu_C5.Cells.Get(8, 1).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(9, 0).Locked = True
        ComboBoxCellType5.AllowEditorVerticalAlign = True
        ComboBoxCellType5.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType5.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType5.ItemData = New String() {"0", "1", "2", "3"}
        ComboBoxCellType5.Items = New String() {"0. 없음", "1. 가끔", "2. 자주", "3. 매우자주"}
        Me.sprMenu_C5.Cells.Get(9, 1).CellType = ComboBoxCellType5
        Me.sprMenu_C5.Cells.Get(9, 1).Tag = "e_cmb"
        Me.sprMenu_C5.Cells.Get(10, 0).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(10, 0).ColumnSpan = 2
        Me.sprMenu_C5.Cells.Get(10, 0).Font = Nothing
        Me.sprMenu_C5.Cells.Get(10, 0).ForeColor = System.Drawing.Color.Black
        Me.sprMenu_C5.Cells.Get(10, 0).Locked = True
        Me.sprMenu_C5.Cells.Get(10, 0).Tag = "f"
        Me.sprMenu_C5.Cells.Get(10, 0).Value = "f. 들뜬 기분/다행감"
        Me.sprMenu_C5.Cells.Get(10, 1).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(11, 0).Locked = True
        ComboBoxCellType6.AllowEditorVerticalAlign = True
        ComboBoxCellType6.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType6.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType6.ItemData = New String() {"0", "1", "2", "3"}
        ComboBoxCellType6.Items = New String() {"0. 없음", "1. 가끔", "2. 자주", "3. 매우자주"}
        Me.sprMenu_C5.Cells.Get(11, 1).CellType = ComboBoxCellType6
        Me.sprMenu_C5.Cells.Get(11, 1).Tag = "f_cmb"
        Me.sprMenu_C5.Cells.Get(12, 0).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(12, 0).ColumnSpan = 2
        Me.sprMenu_C5.Cells.Get(12, 0).Font = Nothing
        Me.sprMenu_C5.Cells.Get(12, 0).ForeColor = System.Drawing.Color.Black
        Me.sprMenu_C5.Cells.Get(12, 0).Locked = True
        Me.sprMenu_C5.Cells.Get(12, 0).Tag = "g"
        Me.sprMenu_C5.Cells.Get(12, 0).Value = "g. 무감동/무관심"
        Me.sprMenu_C5.Cells.Get(12, 1).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(13, 0).Locked = True
        ComboBoxCellType7.AllowEditorVerticalAlign = True
        ComboBoxCellType7.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType7.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType7.ItemData = New String() {"0", "1", "2", "3"}
        ComboBoxCellType7.Items = New String() {"0. 없음", "1. 가끔", "2. 자주", "3. 매우자주"}
        Me.sprMenu_C5.Cells.Get(13, 1).CellType = ComboBoxCellType7
        Me.sprMenu_C5.Cells.Get(13, 1).Tag = "g_cmb"
        Me.sprMenu_C5.Cells.Get(14, 0).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(14, 0).ColumnSpan = 2
        Me.sprMenu_C5.Cells.Get(14, 0).Font = Nothing
        Me.sprMenu_C5.Cells.Get(14, 0).ForeColor = System.Drawing.Color.Red
        Me.sprMenu_C5.Cells.Get(14, 0).Locked = True
        Me.sprMenu_C5.Cells.Get(14, 0).Tag = "h"
        Me.sprMenu_C5.Cells.Get(14, 0).Value = "h. 탈억제"
        Me.sprMenu_C5.Cells.Get(14, 1).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(15, 0).Locked = True
        ComboBoxCellType8.AllowEditorVerticalAlign = True
        ComboBoxCellType8.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType8.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType8.ItemData = New String() {"0", "1", "2", "3"}
        ComboBoxCellType8.Items = New String() {"0. 없음", "1. 가끔", "2. 자주", "3. 매우자주"}
        Me.sprMenu_C5.Cells.Get(15, 1).CellType = ComboBoxCellType8
        Me.sprMenu_C5.Cells.Get(15, 1).Tag = "h_cmb"
        Me.sprMenu_C5.Cells.Get(16, 0).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(16, 0).ColumnSpan = 2
        Me.sprMenu_C5.Cells.Get(16, 0).Font = Nothing
        Me.sprMenu_C5.Cells.Get(16, 0).ForeColor = System.Drawing.Color.Black
        Me.sprMenu_C5.Cells.Get(16, 0).Locked = True
        Me.sprMenu_C5.Cells.Get(16, 0).Tag = "i"
        Me.sprMenu_C5.Cells.Get(16, 0).Value = "i. 과민/불안정"
        Me.sprMenu_C5.Cells.Get(16, 1).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(17, 0).Locked = True
        ComboBoxCellType9.AllowEditorVerticalAlign = True
        ComboBoxCellType9.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType9.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType9.ItemData = New String() {"0", "1", "2", "3"}
        ComboBoxCellType9.Items = New String() {"0. 없음", "1. 가끔", "2. 자주", "3. 매우자주"}
        Me.sprMenu_C5.Cells.Get(17, 1).CellType = ComboBoxCellType9
        Me.sprMenu_C5.Cells.Get(17, 1).Tag = "i_cmb"
        Me.sprMenu_C5.Cells.Get(18, 0).Border = ComplexBorder1
        TextCellType1.Multiline = True
        TextCellType1.WordWrap = True
        Me.sprMenu_C5.Cells.Get(18, 0).CellType = TextCellType1
        Me.sprMenu_C5.Cells.Get(18, 0).ColumnSpan = 2
        Me.sprMenu_C5.Cells.Get(18, 0).Font = Nothing
        Me.sprMenu_C5.Cells.Get(18, 0).ForeColor = System.Drawing.Color.Green
        Me.sprMenu_C5.Cells.Get(18, 0).Locked = True
        Me.sprMenu_C5.Cells.Get(18, 0).Tag = "j"
        Me.sprMenu_C5.Cells.Get(18, 0).Value = "j. 이상 운동증상 또는" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   반복적 행동"
        Me.sprMenu_C5.Cells.Get(18, 1).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(19, 0).Locked = True
        ComboBoxCellType10.AllowEditorVerticalAlign = True
        ComboBoxCellType10.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType10.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType10.ItemData = New String() {"0", "1", "2", "3"}
        ComboBoxCellType10.Items = New String() {"0. 없음", "1. 가끔", "2. 자주", "3. 매우자주"}
        Me.sprMenu_C5.Cells.Get(19, 1).CellType = ComboBoxCellType10
        Me.sprMenu_C5.Cells.Get(19, 1).Tag = "j_cmb"
        Me.sprMenu_C5.Cells.Get(20, 0).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(20, 0).ColumnSpan = 2
        Me.sprMenu_C5.Cells.Get(20, 0).Font = Nothing
        Me.sprMenu_C5.Cells.Get(20, 0).ForeColor = System.Drawing.Color.Green
        Me.sprMenu_C5.Cells.Get(20, 0).Locked = True
        Me.sprMenu_C5.Cells.Get(20, 0).Tag = "k"
        Me.sprMenu_C5.Cells.Get(20, 0).Value = "k. 수면/야간행동"
        Me.sprMenu_C5.Cells.Get(20, 1).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(21, 0).Locked = True
        ComboBoxCellType11.AllowEditorVerticalAlign = True
        ComboBoxCellType11.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType11.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType11.ItemData = New String() {"0", "1", "2", "3"}
        ComboBoxCellType11.Items = New String() {"0. 없음", "1. 가끔", "2. 자주", "3. 매우자주"}
        Me.sprMenu_C5.Cells.Get(21, 1).CellType = ComboBoxCellType11
        Me.sprMenu_C5.Cells.Get(21, 1).Tag = "k_cmb"
        Me.sprMenu_C5.Cells.Get(22, 0).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(22, 0).ColumnSpan = 2
        Me.sprMenu_C5.Cells.Get(22, 0).Font = Nothing
        Me.sprMenu_C5.Cells.Get(22, 0).ForeColor = System.Drawing.Color.Black
        Me.sprMenu_C5.Cells.Get(22, 0).Locked = True
        Me.sprMenu_C5.Cells.Get(22, 0).Tag = "l"
        Me.sprMenu_C5.Cells.Get(22, 0).Value = "l. 식욕/식습관의 변화"
        Me.sprMenu_C5.Cells.Get(22, 1).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(23, 0).Locked = True
        ComboBoxCellType12.AllowEditorVerticalAlign = True
        ComboBoxCellType12.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType12.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType12.ItemData = New String() {"0", "1", "2", "3"}
        ComboBoxCellType12.Items = New String() {"0. 없음", "1. 가끔", "2. 자주", "3. 매우자주"}
        Me.sprMenu_C5.Cells.Get(23, 1).CellType = ComboBoxCellType12
        Me.sprMenu_C5.Cells.Get(23, 1).Tag = "l_cmb"
        Me.sprMenu_C5.Cells.Get(24, 0).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(24, 0).ColumnSpan = 2
        Me.sprMenu_C5.Cells.Get(24, 0).Font = Nothing
        Me.sprMenu_C5.Cells.Get(24, 0).ForeColor = System.Drawing.Color.Red
        Me.sprMenu_C5.Cells.Get(24, 0).Locked = True
        Me.sprMenu_C5.Cells.Get(24, 0).Tag = "m"
        Me.sprMenu_C5.Cells.Get(24, 0).Value = "m. 케어에 대한 저항"
        Me.sprMenu_C5.Cells.Get(24, 1).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(25, 0).Locked = True
        ComboBoxCellType13.AllowEditorVerticalAlign = True
        ComboBoxCellType13.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType13.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType13.ItemData = New String() {"0", "1", "2", "3"}
        ComboBoxCellType13.Items = New String() {"0. 없음", "1. 가끔", "2. 자주", "3. 매우자주"}
        Me.sprMenu_C5.Cells.Get(25, 1).CellType = ComboBoxCellType13
        Me.sprMenu_C5.Cells.Get(25, 1).Tag = "m_cmb"
        Me.sprMenu_C5.Cells.Get(26, 0).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(26, 0).ColumnSpan = 2
        Me.sprMenu_C5.Cells.Get(26, 0).Font = Nothing
        Me.sprMenu_C5.Cells.Get(26, 0).ForeColor = System.Drawing.Color.Red
        Me.sprMenu_C5.Cells.Get(26, 0).Locked = True
        Me.sprMenu_C5.Cells.Get(26, 0).Tag = "n"
        Me.sprMenu_C5.Cells.Get(26, 0).Value = "n. 배회"
        Me.sprMenu_C5.Cells.Get(26, 1).Border = ComplexBorder1
        Me.sprMenu_C5.Cells.Get(27, 0).Locked = True
        ComboBoxCellType14.AllowEditorVerticalAlign = True
        ComboBoxCellType14.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType14.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType14.ItemData = New String() {"0", "1", "2", "3"}
        ComboBoxCellType14.Items = New String() {"0. 없음", "1. 가끔", "2. 자주", "3. 매우자주"}
        Me.sprMenu_C5.Cells.Get(27, 1).CellType = ComboBoxCellType14
        Me.sprMenu_C5.Cells.Get(27, 1).Tag = "n_cmb"
        Me.sprMenu_C5.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_C5.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprMenu_C5.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprMenu_C5.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprMenu_C5.ColumnFooter.DefaultStyle.Locked = False
        Me.sprMenu_C5.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprMenu_C5.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprMenu_C5.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_C5.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_C5.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_C5.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprMenu_C5.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprMenu_C5.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprMenu_C5.ColumnHeader.DefaultStyle.Locked = False
        Me.sprMenu_C5.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprMenu_C5.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprMenu_C5.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_C5.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_C5.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprMenu_C5.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprMenu_C5.Columns.Get(0).Width = 23.0!
        Me.sprMenu_C5.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprMenu_C5.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprMenu_C5.Columns.Get(1).Width = 114.0!
        Me.sprMenu_C5.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprMenu_C5.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprMenu_C5.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprMenu_C5.DefaultStyle.Locked = False
        Me.sprMenu_C5.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprMenu_C5.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprMenu_C5.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprMenu_C5.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprMenu_C5.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprMenu_C5.FilterBar.DefaultStyle.Locked = False
        Me.sprMenu_C5.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprMenu_C5.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprMenu_C5.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_C5.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprMenu_C5.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprMenu_C5.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprMenu_C5.FilterBarHeaderStyle.Locked = False
        Me.sprMenu_C5.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprMenu_C5.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprMenu_C5.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_C5.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        Me.sprMenu_C5.Protect = True
        Me.sprMenu_C5.RowHeader.Columns.Default.Resizable = False
        Me.sprMenu_C5.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_C5.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprMenu_C5.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprMenu_C5.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprMenu_C5.RowHeader.DefaultStyle.Locked = False
        Me.sprMenu_C5.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprMenu_C5.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprMenu_C5.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_C5.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_C5.Rows.Get(0).Height = 30.0!
        Me.sprMenu_C5.Rows.Get(2).Height = 30.0!
        Me.sprMenu_C5.Rows.Get(4).Height = 30.0!
        Me.sprMenu_C5.Rows.Get(6).Height = 30.0!
        Me.sprMenu_C5.Rows.Get(8).Height = 30.0!
        Me.sprMenu_C5.Rows.Get(10).Height = 30.0!
        Me.sprMenu_C5.Rows.Get(12).Height = 30.0!
        Me.sprMenu_C5.Rows.Get(14).Height = 30.0!
        Me.sprMenu_C5.Rows.Get(16).Height = 30.0!
        Me.sprMenu_C5.Rows.Get(18).Height = 30.0!
        Me.sprMenu_C5.Rows.Get(20).Height = 30.0!
        Me.sprMenu_C5.Rows.Get(22).Height = 30.0!
        Me.sprMenu_C5.Rows.Get(24).Height = 30.0!
        Me.sprMenu_C5.Rows.Get(26).Height = 30.0!
        Me.sprMenu_C5.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprMenu_C5.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprMenu_C5.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprMenu_C5.SheetCornerStyle.Locked = False
        Me.sprMenu_C5.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprMenu_C5.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprMenu_C5.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_C5.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprMenu_C5.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprMenu_과거내역
        '
        Me.sprMenu_과거내역.Reset()
        Me.sprMenu_과거내역.SheetName = "D1-10"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprMenu_과거내역.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprMenu_과거내역.ColumnCount = 2
        Me.sprMenu_과거내역.ColumnHeader.RowCount = 0
        Me.sprMenu_과거내역.RowCount = 20
        Me.sprMenu_과거내역.RowHeader.ColumnCount = 0
        Me.sprMenu_과거내역.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprMenu_과거내역.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprMenu_과거내역.Cells.Get(0, 0).Font = Nothing
        Me.sprMenu_과거내역.Cells.Get(0, 0).ForeColor = System.Drawing.Color.Black
        Me.sprMenu_과거내역.Cells.Get(0, 0).Locked = True
        Me.sprMenu_과거내역.Cells.Get(0, 0).Tag = "1"
        Me.sprMenu_과거내역.Cells.Get(0, 0).Value = "1. 옷벗고 입기"
        ComboBoxCellType15.AllowEditorVerticalAlign = True
        ComboBoxCellType15.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType15.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType15.ItemData = New String() {"0", "1", "2", "3", "4", "8"}
        ComboBoxCellType15.Items = New String() {"0. 완전자립", "1. 감독필요", "2. 약간의도움", "3. 상당한도움", "4. 전적인도움", "8. 행위발생안함"}
        Me.sprMenu_과거내역.Cells.Get(1, 1).CellType = ComboBoxCellType15
        Me.sprMenu_과거내역.Cells.Get(1, 1).Tag = "1_cmb"
        Me.sprMenu_과거내역.Cells.Get(2, 0).Border = ComplexBorder1
        Me.sprMenu_과거내역.Cells.Get(2, 0).ColumnSpan = 2
        Me.sprMenu_과거내역.Cells.Get(2, 0).Font = Nothing
        Me.sprMenu_과거내역.Cells.Get(2, 0).ForeColor = System.Drawing.Color.Black
        Me.sprMenu_과거내역.Cells.Get(2, 0).Locked = True
        Me.sprMenu_과거내역.Cells.Get(2, 0).Tag = "2"
        Me.sprMenu_과거내역.Cells.Get(2, 0).Value = "2. 세수하기"
        Me.sprMenu_과거내역.Cells.Get(2, 1).Border = ComplexBorder1
        ComboBoxCellType16.AllowEditorVerticalAlign = True
        ComboBoxCellType16.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType16.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType16.ItemData = New String() {"0", "1", "2", "3", "4", "8"}
        ComboBoxCellType16.Items = New String() {"0. 완전자립", "1. 감독필요", "2. 약간의도움", "3. 상당한도움", "4. 전적인도움", "8. 행위발생안함"}
        Me.sprMenu_과거내역.Cells.Get(3, 1).CellType = ComboBoxCellType16
        Me.sprMenu_과거내역.Cells.Get(3, 1).Tag = "2_cmb"
        Me.sprMenu_과거내역.Cells.Get(4, 0).Border = ComplexBorder1
        Me.sprMenu_과거내역.Cells.Get(4, 0).ColumnSpan = 2
        Me.sprMenu_과거내역.Cells.Get(4, 0).Font = Nothing
        Me.sprMenu_과거내역.Cells.Get(4, 0).ForeColor = System.Drawing.Color.Black
        Me.sprMenu_과거내역.Cells.Get(4, 0).Locked = True
        Me.sprMenu_과거내역.Cells.Get(4, 0).Tag = "3"
        Me.sprMenu_과거내역.Cells.Get(4, 0).Value = "3. 양치질하기"
        Me.sprMenu_과거내역.Cells.Get(4, 1).Border = ComplexBorder1
        ComboBoxCellType17.AllowEditorVerticalAlign = True
        ComboBoxCellType17.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType17.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType17.ItemData = New String() {"0", "1", "2", "3", "4", "8"}
        ComboBoxCellType17.Items = New String() {"0. 완전자립", "1. 감독필요", "2. 약간의도움", "3. 상당한도움", "4. 전적인도움", "8. 행위발생안함"}
        Me.sprMenu_과거내역.Cells.Get(5, 1).CellType = ComboBoxCellType17
        Me.sprMenu_과거내역.Cells.Get(5, 1).Tag = "3_cmb"
        Me.sprMenu_과거내역.Cells.Get(6, 0).Border = ComplexBorder1
        Me.sprMenu_과거내역.Cells.Get(6, 0).ColumnSpan = 2
        Me.sprMenu_과거내역.Cells.Get(6, 0).Font = Nothing
        Me.sprMenu_과거내역.Cells.Get(6, 0).ForeColor = System.Drawing.Color.Black
        Me.sprMenu_과거내역.Cells.Get(6, 0).Locked = True
        Me.sprMenu_과거내역.Cells.Get(6, 0).Tag = "4"
        Me.sprMenu_과거내역.Cells.Get(6, 0).Value = "4. 목욕하기"
        Me.sprMenu_과거내역.Cells.Get(6, 1).Border = ComplexBorder1
        ComboBoxCellType18.AllowEditorVerticalAlign = True
        ComboBoxCellType18.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType18.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType18.ItemData = New String() {"0", "1", "2", "3", "4", "8"}
        ComboBoxCellType18.Items = New String() {"0. 완전자립", "1. 감독필요", "2. 약간의도움", "3. 상당한도움", "4. 전적인도움", "8. 행위발생안함"}
        Me.sprMenu_과거내역.Cells.Get(7, 1).CellType = ComboBoxCellType18
        Me.sprMenu_과거내역.Cells.Get(7, 1).Tag = "4_cmb"
        Me.sprMenu_과거내역.Cells.Get(8, 0).Border = ComplexBorder1
        Me.sprMenu_과거내역.Cells.Get(8, 0).ColumnSpan = 2
        Me.sprMenu_과거내역.Cells.Get(8, 0).Font = Nothing
        Me.sprMenu_과거내역.Cells.Get(8, 0).ForeColor = System.Drawing.Color.Red
        Me.sprMenu_과거내역.Cells.Get(8, 0).Locked = True
        Me.sprMenu_과거내역.Cells.Get(8, 0).Tag = "5"
        Me.sprMenu_과거내역.Cells.Get(8, 0).Value = "5. 식사하기"
        Me.sprMenu_과거내역.Cells.Get(8, 1).Border = ComplexBorder1
        ComboBoxCellType19.AllowEditorVerticalAlign = True
        ComboBoxCellType19.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType19.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType19.ItemData = New String() {"0", "1", "2", "3", "4", "8"}
        ComboBoxCellType19.Items = New String() {"0. 완전자립", "1. 감독필요", "2. 약간의도움", "3. 상당한도움", "4. 전적인도움", "8. 행위발생안함"}
        Me.sprMenu_과거내역.Cells.Get(9, 1).CellType = ComboBoxCellType19
        Me.sprMenu_과거내역.Cells.Get(9, 1).Tag = "5_cmb"
        Me.sprMenu_과거내역.Cells.Get(10, 0).Border = ComplexBorder1
        Me.sprMenu_과거내역.Cells.Get(10, 0).ColumnSpan = 2
        Me.sprMenu_과거내역.Cells.Get(10, 0).Font = Nothing
        Me.sprMenu_과거내역.Cells.Get(10, 0).ForeColor = System.Drawing.Color.Red
        Me.sprMenu_과거내역.Cells.Get(10, 0).Locked = True
        Me.sprMenu_과거내역.Cells.Get(10, 0).Tag = "6"
        Me.sprMenu_과거내역.Cells.Get(10, 0).Value = "6. 체위변경하기"
        Me.sprMenu_과거내역.Cells.Get(10, 1).Border = ComplexBorder1
        ComboBoxCellType20.AllowEditorVerticalAlign = True
        ComboBoxCellType20.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType20.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType20.ItemData = New String() {"0", "1", "2", "3", "4", "8"}
        ComboBoxCellType20.Items = New String() {"0. 완전자립", "1. 감독필요", "2. 약간의도움", "3. 상당한도움", "4. 전적인도움", "8. 행위발생안함"}
        Me.sprMenu_과거내역.Cells.Get(11, 1).CellType = ComboBoxCellType20
        Me.sprMenu_과거내역.Cells.Get(11, 1).Tag = "6_cmb"
        Me.sprMenu_과거내역.Cells.Get(12, 0).Border = ComplexBorder1
        Me.sprMenu_과거내역.Cells.Get(12, 0).ColumnSpan = 2
        Me.sprMenu_과거내역.Cells.Get(12, 0).Font = Nothing
        Me.sprMenu_과거내역.Cells.Get(12, 0).ForeColor = System.Drawing.Color.Black
        Me.sprMenu_과거내역.Cells.Get(12, 0).Locked = True
        Me.sprMenu_과거내역.Cells.Get(12, 0).Tag = "7"
        Me.sprMenu_과거내역.Cells.Get(12, 0).Value = "7. 일어나 앉기"
        Me.sprMenu_과거내역.Cells.Get(12, 1).Border = ComplexBorder1
        ComboBoxCellType21.AllowEditorVerticalAlign = True
        ComboBoxCellType21.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType21.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType21.ItemData = New String() {"0", "1", "2", "3", "4", "8"}
        ComboBoxCellType21.Items = New String() {"0. 완전자립", "1. 감독필요", "2. 약간의도움", "3. 상당한도움", "4. 전적인도움", "8. 행위발생안함"}
        Me.sprMenu_과거내역.Cells.Get(13, 1).CellType = ComboBoxCellType21
        Me.sprMenu_과거내역.Cells.Get(13, 1).Tag = "7_cmb"
        Me.sprMenu_과거내역.Cells.Get(14, 0).Border = ComplexBorder1
        Me.sprMenu_과거내역.Cells.Get(14, 0).ColumnSpan = 2
        Me.sprMenu_과거내역.Cells.Get(14, 0).Font = Nothing
        Me.sprMenu_과거내역.Cells.Get(14, 0).ForeColor = System.Drawing.Color.Red
        Me.sprMenu_과거내역.Cells.Get(14, 0).Locked = True
        Me.sprMenu_과거내역.Cells.Get(14, 0).Tag = "8"
        Me.sprMenu_과거내역.Cells.Get(14, 0).Value = "8. 옮겨앉기"
        Me.sprMenu_과거내역.Cells.Get(14, 1).Border = ComplexBorder1
        ComboBoxCellType22.AllowEditorVerticalAlign = True
        ComboBoxCellType22.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType22.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType22.ItemData = New String() {"0", "1", "2", "3", "4", "8"}
        ComboBoxCellType22.Items = New String() {"0. 완전자립", "1. 감독필요", "2. 약간의도움", "3. 상당한도움", "4. 전적인도움", "8. 행위발생안함"}
        Me.sprMenu_과거내역.Cells.Get(15, 1).CellType = ComboBoxCellType22
        Me.sprMenu_과거내역.Cells.Get(15, 1).Tag = "8_cmb"
        Me.sprMenu_과거내역.Cells.Get(16, 0).Border = ComplexBorder1
        Me.sprMenu_과거내역.Cells.Get(16, 0).ColumnSpan = 2
        Me.sprMenu_과거내역.Cells.Get(16, 0).Font = Nothing
        Me.sprMenu_과거내역.Cells.Get(16, 0).ForeColor = System.Drawing.Color.Black
        Me.sprMenu_과거내역.Cells.Get(16, 0).Locked = True
        Me.sprMenu_과거내역.Cells.Get(16, 0).Tag = "9"
        Me.sprMenu_과거내역.Cells.Get(16, 0).Value = "9. 방밖으로 나오기"
        Me.sprMenu_과거내역.Cells.Get(16, 1).Border = ComplexBorder1
        ComboBoxCellType23.AllowEditorVerticalAlign = True
        ComboBoxCellType23.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType23.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType23.ItemData = New String() {"0", "1", "2", "3", "4", "8"}
        ComboBoxCellType23.Items = New String() {"0. 완전자립", "1. 감독필요", "2. 약간의도움", "3. 상당한도움", "4. 전적인도움", "8. 행위발생안함"}
        Me.sprMenu_과거내역.Cells.Get(17, 1).CellType = ComboBoxCellType23
        Me.sprMenu_과거내역.Cells.Get(17, 1).Tag = "9_cmb"
        Me.sprMenu_과거내역.Cells.Get(18, 0).Border = ComplexBorder1
        TextCellType2.Multiline = True
        Me.sprMenu_과거내역.Cells.Get(18, 0).CellType = TextCellType2
        Me.sprMenu_과거내역.Cells.Get(18, 0).ColumnSpan = 2
        Me.sprMenu_과거내역.Cells.Get(18, 0).Font = Nothing
        Me.sprMenu_과거내역.Cells.Get(18, 0).ForeColor = System.Drawing.Color.Red
        Me.sprMenu_과거내역.Cells.Get(18, 0).Locked = True
        Me.sprMenu_과거내역.Cells.Get(18, 0).Tag = "10"
        Me.sprMenu_과거내역.Cells.Get(18, 0).Value = "10. 화장실 사용하기"
        Me.sprMenu_과거내역.Cells.Get(18, 1).Border = ComplexBorder1
        ComboBoxCellType24.AllowEditorVerticalAlign = True
        ComboBoxCellType24.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType24.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        ComboBoxCellType24.ItemData = New String() {"0", "1", "2", "3", "4", "8"}
        ComboBoxCellType24.Items = New String() {"0. 완전자립", "1. 감독필요", "2. 약간의도움", "3. 상당한도움", "4. 전적인도움", "8. 행위발생안함"}
        Me.sprMenu_과거내역.Cells.Get(19, 1).CellType = ComboBoxCellType24
        Me.sprMenu_과거내역.Cells.Get(19, 1).Tag = "10_cmb"
        Me.sprMenu_과거내역.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_과거내역.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprMenu_과거내역.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprMenu_과거내역.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprMenu_과거내역.ColumnFooter.DefaultStyle.Locked = False
        Me.sprMenu_과거내역.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprMenu_과거내역.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprMenu_과거내역.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_과거내역.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_과거내역.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_과거내역.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprMenu_과거내역.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprMenu_과거내역.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprMenu_과거내역.ColumnHeader.DefaultStyle.Locked = False
        Me.sprMenu_과거내역.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprMenu_과거내역.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprMenu_과거내역.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_과거내역.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_과거내역.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprMenu_과거내역.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprMenu_과거내역.Columns.Get(0).Width = 23.0!
        Me.sprMenu_과거내역.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprMenu_과거내역.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprMenu_과거내역.Columns.Get(1).Width = 114.0!
        Me.sprMenu_과거내역.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprMenu_과거내역.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprMenu_과거내역.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprMenu_과거내역.DefaultStyle.Locked = False
        Me.sprMenu_과거내역.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprMenu_과거내역.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprMenu_과거내역.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprMenu_과거내역.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprMenu_과거내역.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprMenu_과거내역.FilterBar.DefaultStyle.Locked = False
        Me.sprMenu_과거내역.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprMenu_과거내역.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprMenu_과거내역.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_과거내역.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprMenu_과거내역.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprMenu_과거내역.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprMenu_과거내역.FilterBarHeaderStyle.Locked = False
        Me.sprMenu_과거내역.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprMenu_과거내역.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprMenu_과거내역.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_과거내역.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        Me.sprMenu_과거내역.Protect = True
        Me.sprMenu_과거내역.RowHeader.Columns.Default.Resizable = False
        Me.sprMenu_과거내역.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_과거내역.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprMenu_과거내역.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprMenu_과거내역.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprMenu_과거내역.RowHeader.DefaultStyle.Locked = False
        Me.sprMenu_과거내역.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprMenu_과거내역.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprMenu_과거내역.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_과거내역.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_과거내역.Rows.Get(0).Height = 30.0!
        Me.sprMenu_과거내역.Rows.Get(2).Height = 30.0!
        Me.sprMenu_과거내역.Rows.Get(4).Height = 30.0!
        Me.sprMenu_과거내역.Rows.Get(6).Height = 30.0!
        Me.sprMenu_과거내역.Rows.Get(8).Height = 30.0!
        Me.sprMenu_과거내역.Rows.Get(10).Height = 30.0!
        Me.sprMenu_과거내역.Rows.Get(12).Height = 30.0!
        Me.sprMenu_과거내역.Rows.Get(14).Height = 30.0!
        Me.sprMenu_과거내역.Rows.Get(16).Height = 30.0!
        Me.sprMenu_과거내역.Rows.Get(18).Height = 30.0!
        Me.sprMenu_과거내역.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprMenu_과거내역.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprMenu_과거내역.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprMenu_과거내역.SheetCornerStyle.Locked = False
        Me.sprMenu_과거내역.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprMenu_과거내역.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprMenu_과거내역.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprMenu_과거내역.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprMenu_과거내역.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprList
        '
        Me.sprList.AccessibleDescription = "sprList, 당일내역, Row 0, Column 0, "
        Me.sprList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.sprList.Location = New System.Drawing.Point(139, 37)
        Me.sprList.Name = "sprList"
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_당일내역, Me.sprList_과거내역})
        Me.sprList.Size = New System.Drawing.Size(949, 724)
        Me.sprList.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprList.TabIndex = 97
        Me.sprList.TabStrip.ButtonPolicy = FarPoint.Win.Spread.TabStripButtonPolicy.Always
        Me.sprList.TabStripInsertTab = False
        Me.sprList.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        Me.sprList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.VerticalScrollBar.Renderer = FlatScrollBarRenderer3
        '
        'sprList_당일내역
        '
        Me.sprList_당일내역.Reset()
        Me.sprList_당일내역.SheetName = "당일내역"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprList_당일내역.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_당일내역.ColumnCount = 6
        Me.sprList_당일내역.RowCount = 1
        Me.sprList_당일내역.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprList_당일내역.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_당일내역.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_당일내역.ColumnFooter.DefaultStyle.Locked = False
        Me.sprList_당일내역.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprList_당일내역.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_당일내역.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_당일내역.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_당일내역.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_당일내역.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprList_당일내역.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprList_당일내역.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_당일내역.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_당일내역.ColumnHeader.Cells.Get(0, 0).Value = "일자"
        Me.sprList_당일내역.ColumnHeader.Cells.Get(0, 1).Value = "시간"
        Me.sprList_당일내역.ColumnHeader.Cells.Get(0, 2).Value = "간호문제(진단)및 처치"
        Me.sprList_당일내역.ColumnHeader.Cells.Get(0, 3).Value = "간호활동"
        Me.sprList_당일내역.ColumnHeader.Cells.Get(0, 4).Value = "담당"
        Me.sprList_당일내역.ColumnHeader.Cells.Get(0, 5).Value = "User"
        Me.sprList_당일내역.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_당일내역.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_당일내역.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList_당일내역.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprList_당일내역.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_당일내역.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_당일내역.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_당일내역.Columns.Get(0).Label = "일자"
        Me.sprList_당일내역.Columns.Get(0).Locked = True
        Me.sprList_당일내역.Columns.Get(0).Tag = "일자"
        Me.sprList_당일내역.Columns.Get(0).Width = 75.0!
        DateTimeCellType1.Calendar = New System.Globalization.GregorianCalendar(System.Globalization.GregorianCalendarTypes.Localized)
        DateTimeCellType1.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType1.DateTimeFormat = FarPoint.Win.Spread.CellType.DateTimeFormat.UserDefined
        DateTimeCellType1.MaximumTime = System.TimeSpan.Parse("23:59:59.9999999")
        DateTimeCellType1.TimeDefault = New Date(2025, 1, 16, 13, 31, 56, 0)
        DateTimeCellType1.UserDefinedFormat = "HH:mm"
        Me.sprList_당일내역.Columns.Get(1).CellType = DateTimeCellType1
        Me.sprList_당일내역.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_당일내역.Columns.Get(1).Label = "시간"
        Me.sprList_당일내역.Columns.Get(1).Locked = True
        Me.sprList_당일내역.Columns.Get(1).Tag = "시간"
        Me.sprList_당일내역.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_당일내역.Columns.Get(1).Width = 51.0!
        RichTextCellType1.MaxLength = 1000000
        RichTextCellType1.Multiline = True
        RichTextCellType1.ReadOnly = True
        RichTextCellType1.WordWrap = True
        Me.sprList_당일내역.Columns.Get(2).CellType = RichTextCellType1
        Me.sprList_당일내역.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_당일내역.Columns.Get(2).Label = "간호문제(진단)및 처치"
        Me.sprList_당일내역.Columns.Get(2).Tag = "간호문제"
        Me.sprList_당일내역.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_당일내역.Columns.Get(2).Width = 312.0!
        Me.sprList_당일내역.Columns.Get(3).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        RichTextCellType2.MaxLength = 1000000
        RichTextCellType2.Multiline = True
        RichTextCellType2.ReadOnly = True
        RichTextCellType2.WordWrap = True
        Me.sprList_당일내역.Columns.Get(3).CellType = RichTextCellType2
        Me.sprList_당일내역.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_당일내역.Columns.Get(3).Label = "간호활동"
        Me.sprList_당일내역.Columns.Get(3).Tag = "간호활동"
        Me.sprList_당일내역.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_당일내역.Columns.Get(3).Width = 312.0!
        TextCellType3.MaxLength = 20
        Me.sprList_당일내역.Columns.Get(4).CellType = TextCellType3
        Me.sprList_당일내역.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_당일내역.Columns.Get(4).Label = "담당"
        Me.sprList_당일내역.Columns.Get(4).Locked = True
        Me.sprList_당일내역.Columns.Get(4).Tag = "담당"
        Me.sprList_당일내역.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_당일내역.Columns.Get(4).Width = 80.0!
        TextCellType4.ReadOnly = True
        Me.sprList_당일내역.Columns.Get(5).CellType = TextCellType4
        Me.sprList_당일내역.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_당일내역.Columns.Get(5).Label = "User"
        Me.sprList_당일내역.Columns.Get(5).Locked = True
        Me.sprList_당일내역.Columns.Get(5).Tag = "User"
        Me.sprList_당일내역.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_당일내역.Columns.Get(5).Width = 64.0!
        Me.sprList_당일내역.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_당일내역.DefaultStyle.Locked = False
        Me.sprList_당일내역.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprList_당일내역.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_당일내역.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_당일내역.FilterBar.DefaultStyle.Locked = False
        Me.sprList_당일내역.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprList_당일내역.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_당일내역.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_당일내역.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_당일내역.FilterBarHeaderStyle.Locked = False
        Me.sprList_당일내역.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprList_당일내역.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_당일내역.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_당일내역.RowHeader.Columns.Default.Resizable = False
        Me.sprList_당일내역.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_당일내역.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_당일내역.RowHeader.DefaultStyle.Locked = False
        Me.sprList_당일내역.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprList_당일내역.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_당일내역.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_당일내역.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_당일내역.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_당일내역.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_당일내역.SheetCornerStyle.Locked = False
        Me.sprList_당일내역.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprList_당일내역.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_당일내역.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprList_당일내역.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprList_과거내역
        '
        Me.sprList_과거내역.Reset()
        Me.sprList_과거내역.SheetName = "과거내역"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprList_과거내역.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_과거내역.ColumnCount = 9
        Me.sprList_과거내역.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprList_과거내역.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_과거내역.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_과거내역.ColumnFooter.DefaultStyle.Locked = False
        Me.sprList_과거내역.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprList_과거내역.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_과거내역.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_과거내역.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_과거내역.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_과거내역.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprList_과거내역.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprList_과거내역.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_과거내역.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_과거내역.ColumnHeader.Cells.Get(0, 0).Value = "일자"
        Me.sprList_과거내역.ColumnHeader.Cells.Get(0, 1).Value = "시간"
        Me.sprList_과거내역.ColumnHeader.Cells.Get(0, 2).Value = "간호문제(진단)및 처치"
        Me.sprList_과거내역.ColumnHeader.Cells.Get(0, 3).Value = "간호활동"
        Me.sprList_과거내역.ColumnHeader.Cells.Get(0, 4).Value = "담당"
        Me.sprList_과거내역.ColumnHeader.Cells.Get(0, 5).Value = "User"
        Me.sprList_과거내역.ColumnHeader.Cells.Get(0, 6).Value = "중요"
        Me.sprList_과거내역.ColumnHeader.Cells.Get(0, 7).Value = "nsAuto"
        Me.sprList_과거내역.ColumnHeader.Cells.Get(0, 8).Value = "작성일자"
        Me.sprList_과거내역.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_과거내역.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_과거내역.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList_과거내역.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprList_과거내역.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_과거내역.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_과거내역.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_과거내역.Columns.Get(0).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList_과거내역.Columns.Get(0).CellType = TextCellType5
        Me.sprList_과거내역.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_과거내역.Columns.Get(0).Label = "일자"
        Me.sprList_과거내역.Columns.Get(0).Locked = True
        Me.sprList_과거내역.Columns.Get(0).TabStop = True
        Me.sprList_과거내역.Columns.Get(0).Tag = "일자"
        Me.sprList_과거내역.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_과거내역.Columns.Get(0).Width = 79.0!
        Me.sprList_과거내역.Columns.Get(1).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList_과거내역.Columns.Get(1).CellType = TextCellType6
        Me.sprList_과거내역.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_과거내역.Columns.Get(1).Label = "시간"
        Me.sprList_과거내역.Columns.Get(1).Locked = True
        Me.sprList_과거내역.Columns.Get(1).Tag = "시간"
        Me.sprList_과거내역.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_과거내역.Columns.Get(1).Width = 45.0!
        TextCellType7.MaxLength = 99999
        TextCellType7.Multiline = True
        TextCellType7.ReadOnly = True
        TextCellType7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        TextCellType7.WordWrap = True
        Me.sprList_과거내역.Columns.Get(2).CellType = TextCellType7
        Me.sprList_과거내역.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_과거내역.Columns.Get(2).Label = "간호문제(진단)및 처치"
        Me.sprList_과거내역.Columns.Get(2).Locked = False
        Me.sprList_과거내역.Columns.Get(2).Tag = "간호문제"
        Me.sprList_과거내역.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_과거내역.Columns.Get(2).Width = 311.0!
        Me.sprList_과거내역.Columns.Get(3).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        TextCellType8.MaxLength = 99999
        TextCellType8.Multiline = True
        TextCellType8.ReadOnly = True
        TextCellType8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        TextCellType8.WordWrap = True
        Me.sprList_과거내역.Columns.Get(3).CellType = TextCellType8
        Me.sprList_과거내역.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_과거내역.Columns.Get(3).Label = "간호활동"
        Me.sprList_과거내역.Columns.Get(3).Locked = False
        Me.sprList_과거내역.Columns.Get(3).Tag = "간호활동"
        Me.sprList_과거내역.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_과거내역.Columns.Get(3).Width = 311.0!
        Me.sprList_과거내역.Columns.Get(4).CellType = TextCellType9
        Me.sprList_과거내역.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_과거내역.Columns.Get(4).Label = "담당"
        Me.sprList_과거내역.Columns.Get(4).Locked = True
        Me.sprList_과거내역.Columns.Get(4).Tag = "담당"
        Me.sprList_과거내역.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_과거내역.Columns.Get(4).Width = 80.0!
        TextCellType10.ReadOnly = True
        Me.sprList_과거내역.Columns.Get(5).CellType = TextCellType10
        Me.sprList_과거내역.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_과거내역.Columns.Get(5).Label = "User"
        Me.sprList_과거내역.Columns.Get(5).Tag = "User"
        Me.sprList_과거내역.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_과거내역.Columns.Get(5).Width = 64.0!
        TextCellType11.ReadOnly = True
        Me.sprList_과거내역.Columns.Get(6).CellType = TextCellType11
        Me.sprList_과거내역.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_과거내역.Columns.Get(6).Label = "중요"
        Me.sprList_과거내역.Columns.Get(6).Tag = "중요"
        Me.sprList_과거내역.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_과거내역.Columns.Get(6).Width = 42.0!
        TextCellType12.ReadOnly = True
        Me.sprList_과거내역.Columns.Get(7).CellType = TextCellType12
        Me.sprList_과거내역.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_과거내역.Columns.Get(7).Label = "nsAuto"
        Me.sprList_과거내역.Columns.Get(7).Tag = "nsAuto"
        Me.sprList_과거내역.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_과거내역.Columns.Get(8).CellType = TextCellType13
        Me.sprList_과거내역.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_과거내역.Columns.Get(8).Label = "작성일자"
        Me.sprList_과거내역.Columns.Get(8).Locked = True
        Me.sprList_과거내역.Columns.Get(8).Tag = "작성일자"
        Me.sprList_과거내역.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_과거내역.Columns.Get(8).Width = 87.0!
        Me.sprList_과거내역.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_과거내역.DefaultStyle.Locked = False
        Me.sprList_과거내역.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprList_과거내역.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_과거내역.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_과거내역.FilterBar.DefaultStyle.Locked = False
        Me.sprList_과거내역.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprList_과거내역.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_과거내역.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_과거내역.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_과거내역.FilterBarHeaderStyle.Locked = False
        Me.sprList_과거내역.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprList_과거내역.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_과거내역.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_과거내역.RowHeader.Columns.Default.Resizable = False
        Me.sprList_과거내역.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_과거내역.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_과거내역.RowHeader.DefaultStyle.Locked = False
        Me.sprList_과거내역.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprList_과거내역.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_과거내역.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_과거내역.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_과거내역.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_과거내역.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_과거내역.SheetCornerStyle.Locked = False
        Me.sprList_과거내역.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprList_과거내역.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_과거내역.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprList_과거내역.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'frmLtcDRGNsSelectKeword
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1088, 761)
        Me.Controls.Add(Me.sprList)
        Me.Controls.Add(Me.sprMenu)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLtcDRGNsSelectKeword"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "간호기록 키워드 검색"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dtiEymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtiSymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprMenu_C5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprMenu_과거내역, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_당일내역, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_과거내역, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents dtiSymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label3 As Label
    Friend WithEvents txtKeyWord As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label1 As Label
    Friend WithEvents dtiEymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Public WithEvents sprMenu As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprMenu_C5 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprMenu_과거내역 As FarPoint.Win.Spread.SheetView
    Public WithEvents sprList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprList_당일내역 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_과거내역 As FarPoint.Win.Spread.SheetView
    Friend WithEvents btnAdd As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtSelect As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblSelect As Label
    Friend WithEvents btnKeywordSetting As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
