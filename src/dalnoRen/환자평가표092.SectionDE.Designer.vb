Namespace dalnoRen
Partial Public Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim FlatScrollBarRenderer21 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer22 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim CheckBoxCellType41 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType42 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType43 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType44 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType45 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType46 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Me.E3g21DateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g21DateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.E3g21DateTimeInput.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.E3g21DateTimeInput.ForeColor = System.Drawing.Color.Black
        Me.E3g21DateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.E3g21DateTimeInput.IsPopupCalendarOpen = False
        Me.E3g21DateTimeInput.Location = New System.Drawing.Point(540, 8)
        Me.E3g21DateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g21DateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.E3g21DateTimeInput.MonthCalendar.ClearButtonVisible = True
        Me.E3g21DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.E3g21DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g21DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.E3g21DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.E3g21DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.E3g21DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.E3g21DateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g21DateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.E3g21DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.E3g21DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g21DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.E3g21DateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g21DateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.E3g21DateTimeInput.Name = "dtiE3g_2_1"
        Me.E3g21DateTimeInput.Size = New System.Drawing.Size(96, 21)
        Me.E3g21DateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E3g21DateTimeInput.TabIndex = 197
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label74.Location = New System.Drawing.Point(439, 11)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(99, 13)
        Me.Label74.TabIndex = 198
        Me.Label74.Text = "g-2-1 삽입일자"
        '
        'E3g12DateTimeInput
        '
        Me.E3g12DateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.E3g12DateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g12DateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.E3g12DateTimeInput.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.E3g12DateTimeInput.ForeColor = System.Drawing.Color.Black
        Me.E3g12DateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.E3g12DateTimeInput.IsPopupCalendarOpen = False
        Me.E3g12DateTimeInput.Location = New System.Drawing.Point(313, 8)
        Me.E3g12DateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g12DateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.E3g12DateTimeInput.MonthCalendar.ClearButtonVisible = True
        Me.E3g12DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.E3g12DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g12DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.E3g12DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.E3g12DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.E3g12DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.E3g12DateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g12DateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.E3g12DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.E3g12DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g12DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.E3g12DateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g12DateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.E3g12DateTimeInput.Name = "dtiE3g_1_2"
        Me.E3g12DateTimeInput.Size = New System.Drawing.Size(96, 21)
        Me.E3g12DateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E3g12DateTimeInput.TabIndex = 195
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label53.Location = New System.Drawing.Point(212, 11)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(99, 13)
        Me.Label53.TabIndex = 196
        Me.Label53.Text = "g-1-2 제거일자"
        '
        'DateInput1_1
        '
        Me.DateInput1_1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateInput1_1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateInput1_1.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.DateInput1_1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.DateInput1_1.ForeColor = System.Drawing.Color.Black
        Me.DateInput1_1.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.DateInput1_1.IsPopupCalendarOpen = False
        Me.DateInput1_1.Location = New System.Drawing.Point(109, 8)
        Me.DateInput1_1.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateInput1_1.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateInput1_1.MonthCalendar.ClearButtonVisible = True
        Me.DateInput1_1.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.DateInput1_1.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.DateInput1_1.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.DateInput1_1.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.DateInput1_1.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DateInput1_1.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.DateInput1_1.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateInput1_1.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.DateInput1_1.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.DateInput1_1.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.DateInput1_1.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.DateInput1_1.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateInput1_1.MonthCalendar.TodayButtonVisible = True
        Me.DateInput1_1.Name = "dtiE3g_1_1"
        Me.DateInput1_1.Size = New System.Drawing.Size(96, 21)
        Me.DateInput1_1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DateInput1_1.TabIndex = 193
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 11)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(99, 13)
        Me.Label14.TabIndex = 194
        Me.Label14.Text = "g-1-1 삽입일자"
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.LabelX58)
        Me.StackPanel1.Controls.Add(Me.txtADL)
        Me.StackPanel1.Controls.Add(Me.LabelX13)
        Me.StackPanel1.Controls.Add(Me.txtADLSum)
        Me.StackPanel1.Location = New System.Drawing.Point(512, 20)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(146, 23)
        Me.StackPanel1.TabIndex = 252
        '
        'LabelX58
        '
        Me.LabelX58.AutoSize = True
        Me.LabelX58.BackColor = System.Drawing.Color.Transparent
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX58.ForeColor = System.Drawing.Color.Blue
        Me.LabelX58.Location = New System.Drawing.Point(1, 3)
        Me.LabelX58.Margin = New System.Windows.Forms.Padding(1, 0, 1, 3)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(34, 17)
        Me.LabelX58.TabIndex = 46
        Me.LabelX58.Text = "ADL"
        Me.LabelX58.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtADL
        '
        Me.txtADL.Border.Class = "TextBoxBorder"
        Me.txtADL.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtADL.Location = New System.Drawing.Point(37, 1)
        Me.txtADL.Margin = New System.Windows.Forms.Padding(1, 0, 1, 3)
        Me.txtADL.Name = "txtADL"
        Me.txtADL.PreventEnterBeep = True
        Me.txtADL.ReadOnly = True
        Me.txtADL.Size = New System.Drawing.Size(24, 21)
        Me.txtADL.TabIndex = 178
        Me.txtADL.TabStop = False
        '
        'LabelX13
        '
        Me.LabelX13.AutoSize = True
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX13.ForeColor = System.Drawing.Color.Blue
        Me.LabelX13.Location = New System.Drawing.Point(63, 2)
        Me.LabelX13.Margin = New System.Windows.Forms.Padding(1, 0, 1, 3)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(49, 19)
        Me.LabelX13.TabIndex = 250
        Me.LabelX13.Text = "총점수"
        Me.LabelX13.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtADLSum
        '
        Me.txtADLSum.Border.Class = "TextBoxBorder"
        Me.txtADLSum.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtADLSum.Location = New System.Drawing.Point(114, 1)
        Me.txtADLSum.Margin = New System.Windows.Forms.Padding(1, 0, 1, 3)
        Me.txtADLSum.Name = "txtADLSum"
        Me.txtADLSum.PreventEnterBeep = True
        Me.txtADLSum.ReadOnly = True
        Me.txtADLSum.Size = New System.Drawing.Size(24, 21)
        Me.txtADLSum.TabIndex = 251
        Me.txtADLSum.TabStop = False
        '
        'btnE41_배뇨일지
        '
        Me.btnE41_배뇨일지.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnE41_배뇨일지.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnE41_배뇨일지.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnE41_배뇨일지.Location = New System.Drawing.Point(331, 724)
        Me.btnE41_배뇨일지.Name = "btnE41_배뇨일지"
        Me.btnE41_배뇨일지.Size = New System.Drawing.Size(25, 22)
        Me.btnE41_배뇨일지.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnE41_배뇨일지.Symbol = ChrW(&HF002)
        Me.btnE41_배뇨일지.SymbolSize = 13.0!
        Me.btnE41_배뇨일지.TabIndex = 249
        Me.btnE41_배뇨일지.Tag = "Select"
        Me.btnE41_배뇨일지.TextColor = System.Drawing.Color.White
        '
        'E4bIntegerInput
        '
        Me.E4bIntegerInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.E4bIntegerInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E4bIntegerInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.E4bIntegerInput.Enabled = False
        Me.E4bIntegerInput.Location = New System.Drawing.Point(587, 723)
        Me.E4bIntegerInput.Name = "iiE4_b"
        Me.E4bIntegerInput.ShowUpDown = True
        Me.E4bIntegerInput.Size = New System.Drawing.Size(41, 21)
        Me.E4bIntegerInput.TabIndex = 15
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label66.Location = New System.Drawing.Point(435, 726)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(142, 14)
        Me.Label66.TabIndex = 248
        Me.Label66.Text = "b. 배뇨일지 작성일수"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.optE4a_1)
        Me.Panel1.Controls.Add(Me.optE4a_0)
        Me.Panel1.Location = New System.Drawing.Point(172, 724)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 22)
        Me.Panel1.TabIndex = 14
        '
        'optE4a_1
        '
        Me.optE4a_1.AutoSize = True
        Me.optE4a_1.BackColor = System.Drawing.Color.Transparent
        Me.optE4a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE4a_1.Location = New System.Drawing.Point(89, 1)
        Me.optE4a_1.Name = "optE4a_1"
        Me.optE4a_1.Size = New System.Drawing.Size(57, 18)
        Me.optE4a_1.TabIndex = 4
        Me.optE4a_1.Text = "1. 예"
        Me.optE4a_1.UseVisualStyleBackColor = False
        '
        'optE4a_0
        '
        Me.optE4a_0.AutoSize = True
        Me.optE4a_0.BackColor = System.Drawing.Color.Transparent
        Me.optE4a_0.Checked = True
        Me.optE4a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE4a_0.Location = New System.Drawing.Point(3, 1)
        Me.optE4a_0.Name = "optE4a_0"
        Me.optE4a_0.Size = New System.Drawing.Size(85, 18)
        Me.optE4a_0.TabIndex = 3
        Me.optE4a_0.TabStop = True
        Me.optE4a_0.Text = "0. 아니오"
        Me.optE4a_0.UseVisualStyleBackColor = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label65.Location = New System.Drawing.Point(20, 728)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(142, 14)
        Me.Label65.TabIndex = 246
        Me.Label65.Text = "a. 배뇨일지 작성여부"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Blue
        Me.Label64.Location = New System.Drawing.Point(23, 271)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(746, 13)
        Me.Label64.TabIndex = 245
        Me.Label64.Text = "※ ADL 평가기준별 점수:  완전자립 1점, 감독필요 2점, 약간의 도움 3점, 상당한도움 4점, 전적인 도움과 행위발생 안함은 5점임."
        '
        'btnE3_g
        '
        Me.btnE3_g.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnE3_g.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnE3_g.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnE3_g.Location = New System.Drawing.Point(187, 476)
        Me.btnE3_g.Name = "btnE3_g"
        Me.btnE3_g.Size = New System.Drawing.Size(25, 23)
        Me.btnE3_g.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnE3_g.Symbol = ChrW(&HF002)
        Me.btnE3_g.SymbolSize = 13.0!
        Me.btnE3_g.TabIndex = 235
        Me.btnE3_g.Tag = "Select"
        Me.btnE3_g.TextColor = System.Drawing.Color.White
        '
        'btnD
        '
        Me.btnD.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnD.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnD.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnD.Location = New System.Drawing.Point(481, 19)
        Me.btnD.Name = "btnD"
        Me.btnD.Size = New System.Drawing.Size(25, 23)
        Me.btnD.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnD.Symbol = ChrW(&HF002)
        Me.btnD.SymbolSize = 13.0!
        Me.btnD.TabIndex = 244
        Me.btnD.TabStop = False
        Me.btnD.Tag = "Select"
        Me.btnD.TextColor = System.Drawing.Color.White
        '
        'LabelX25
        '
        Me.LabelX25.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX25.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.LabelX25.FontBold = True
        Me.LabelX25.ForeColor = System.Drawing.Color.Blue
        Me.LabelX25.Location = New System.Drawing.Point(1, 1)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(902, 16)
        Me.LabelX25.TabIndex = 74
        Me.LabelX25.Text = "  D. 신 체 기 능"
        '
        'LabelX10
        '
        Me.LabelX10.AutoSize = True
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX10.ForeColor = System.Drawing.Color.Black
        Me.LabelX10.Location = New System.Drawing.Point(15, 706)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(80, 19)
        Me.LabelX10.TabIndex = 193
        Me.LabelX10.Text = "4. 배뇨일지"
        '
        'pnlD11
        '
        Me.pnlD11.BackColor = System.Drawing.Color.White
        Me.pnlD11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlD11.Controls.Add(Me.optD11_1)
        Me.pnlD11.Controls.Add(Me.optD11_0)
        Me.pnlD11.Location = New System.Drawing.Point(140, 296)
        Me.pnlD11.Name = "pnlD11"
        Me.pnlD11.Size = New System.Drawing.Size(153, 22)
        Me.pnlD11.TabIndex = 2
        '
        'optD11_1
        '
        Me.optD11_1.AutoSize = True
        Me.optD11_1.BackColor = System.Drawing.Color.Transparent
        Me.optD11_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optD11_1.Location = New System.Drawing.Point(89, 1)
        Me.optD11_1.Name = "optD11_1"
        Me.optD11_1.Size = New System.Drawing.Size(57, 18)
        Me.optD11_1.TabIndex = 4
        Me.optD11_1.Text = "1. 예"
        Me.optD11_1.UseVisualStyleBackColor = False
        '
        'optD11_0
        '
        Me.optD11_0.AutoSize = True
        Me.optD11_0.BackColor = System.Drawing.Color.Transparent
        Me.optD11_0.Checked = True
        Me.optD11_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optD11_0.Location = New System.Drawing.Point(3, 1)
        Me.optD11_0.Name = "optD11_0"
        Me.optD11_0.Size = New System.Drawing.Size(85, 18)
        Me.optD11_0.TabIndex = 3
        Me.optD11_0.TabStop = True
        Me.optD11_0.Text = "0. 아니오"
        Me.optD11_0.UseVisualStyleBackColor = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.optE2_3)
        Me.Panel14.Controls.Add(Me.optE2_0)
        Me.Panel14.Controls.Add(Me.optE2_2)
        Me.Panel14.Controls.Add(Me.optE2_1)
        Me.Panel14.Location = New System.Drawing.Point(132, 373)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(496, 22)
        Me.Panel14.TabIndex = 4
        '
        'optE2_3
        '
        Me.optE2_3.AutoSize = True
        Me.optE2_3.BackColor = System.Drawing.Color.Transparent
        Me.optE2_3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE2_3.Location = New System.Drawing.Point(379, 1)
        Me.optE2_3.Name = "optE2_3"
        Me.optE2_3.Size = New System.Drawing.Size(104, 18)
        Me.optE2_3.TabIndex = 6
        Me.optE2_3.Text = "3. 조절 못함"
        Me.optE2_3.UseVisualStyleBackColor = False
        '
        'optE2_0
        '
        Me.optE2_0.AutoSize = True
        Me.optE2_0.BackColor = System.Drawing.Color.Transparent
        Me.optE2_0.Checked = True
        Me.optE2_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE2_0.Location = New System.Drawing.Point(3, 1)
        Me.optE2_0.Name = "optE2_0"
        Me.optE2_0.Size = New System.Drawing.Size(137, 18)
        Me.optE2_0.TabIndex = 3
        Me.optE2_0.TabStop = True
        Me.optE2_0.Text = "0. 조절할 수 있음"
        Me.optE2_0.UseVisualStyleBackColor = False
        '
        'optE2_2
        '
        Me.optE2_2.AutoSize = True
        Me.optE2_2.BackColor = System.Drawing.Color.Transparent
        Me.optE2_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE2_2.Location = New System.Drawing.Point(260, 1)
        Me.optE2_2.Name = "optE2_2"
        Me.optE2_2.Size = New System.Drawing.Size(118, 18)
        Me.optE2_2.TabIndex = 5
        Me.optE2_2.Text = "2. 자주 실금함"
        Me.optE2_2.UseVisualStyleBackColor = False
        '
        'optE2_1
        '
        Me.optE2_1.AutoSize = True
        Me.optE2_1.BackColor = System.Drawing.Color.Transparent
        Me.optE2_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE2_1.Location = New System.Drawing.Point(141, 1)
        Me.optE2_1.Name = "optE2_1"
        Me.optE2_1.Size = New System.Drawing.Size(118, 18)
        Me.optE2_1.TabIndex = 4
        Me.optE2_1.Text = "1. 가끔 실금함"
        Me.optE2_1.UseVisualStyleBackColor = False
        '
        'LabelX57
        '
        Me.LabelX57.AutoSize = True
        Me.LabelX57.BackColor = System.Drawing.Color.Transparent
        Me.LabelX57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX57.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX57.ForeColor = System.Drawing.Color.Black
        Me.LabelX57.Location = New System.Drawing.Point(14, 23)
        Me.LabelX57.Name = "LabelX57"
        Me.LabelX57.Size = New System.Drawing.Size(457, 19)
        Me.LabelX57.TabIndex = 45
        Me.LabelX57.Text = "■ 일상생활수행능력(Activities of Daily Living, ADL)( 해당칸에 `√`표시)"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.optE1_3)
        Me.Panel13.Controls.Add(Me.optE1_0)
        Me.Panel13.Controls.Add(Me.optE1_2)
        Me.Panel13.Controls.Add(Me.optE1_1)
        Me.Panel13.Location = New System.Drawing.Point(132, 347)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(496, 22)
        Me.Panel13.TabIndex = 3
        '
        'optE1_3
        '
        Me.optE1_3.AutoSize = True
        Me.optE1_3.BackColor = System.Drawing.Color.Transparent
        Me.optE1_3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE1_3.Location = New System.Drawing.Point(379, 1)
        Me.optE1_3.Name = "optE1_3"
        Me.optE1_3.Size = New System.Drawing.Size(104, 18)
        Me.optE1_3.TabIndex = 6
        Me.optE1_3.Text = "3. 조절 못함"
        Me.optE1_3.UseVisualStyleBackColor = False
        '
        'optE1_0
        '
        Me.optE1_0.AutoSize = True
        Me.optE1_0.BackColor = System.Drawing.Color.Transparent
        Me.optE1_0.Checked = True
        Me.optE1_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE1_0.Location = New System.Drawing.Point(3, 1)
        Me.optE1_0.Name = "optE1_0"
        Me.optE1_0.Size = New System.Drawing.Size(137, 18)
        Me.optE1_0.TabIndex = 3
        Me.optE1_0.TabStop = True
        Me.optE1_0.Text = "0. 조절할 수 있음"
        Me.optE1_0.UseVisualStyleBackColor = False
        '
        'optE1_2
        '
        Me.optE1_2.AutoSize = True
        Me.optE1_2.BackColor = System.Drawing.Color.Transparent
        Me.optE1_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE1_2.Location = New System.Drawing.Point(260, 1)
        Me.optE1_2.Name = "optE1_2"
        Me.optE1_2.Size = New System.Drawing.Size(118, 18)
        Me.optE1_2.TabIndex = 5
        Me.optE1_2.Text = "2. 자주 실금함"
        Me.optE1_2.UseVisualStyleBackColor = False
        '
        'optE1_1
        '
        Me.optE1_1.AutoSize = True
        Me.optE1_1.BackColor = System.Drawing.Color.Transparent
        Me.optE1_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE1_1.Location = New System.Drawing.Point(141, 1)
        Me.optE1_1.Name = "optE1_1"
        Me.optE1_1.Size = New System.Drawing.Size(118, 18)
        Me.optE1_1.TabIndex = 4
        Me.optE1_1.Text = "1. 가끔 실금함"
        Me.optE1_1.UseVisualStyleBackColor = False
        '
        'LabelX65
        '
        Me.LabelX65.AutoSize = True
        Me.LabelX65.BackColor = System.Drawing.Color.Transparent
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX65.ForeColor = System.Drawing.Color.Black
        Me.LabelX65.Location = New System.Drawing.Point(14, 350)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.Size = New System.Drawing.Size(112, 19)
        Me.LabelX65.TabIndex = 58
        Me.LabelX65.Text = "1. 대변조절 상태"
        '
        'CheckE3_h
        '
        Me.CheckE3_h.AutoSize = True
        Me.CheckE3_h.BackColor = System.Drawing.Color.Transparent
        Me.CheckE3_h.Checked = True
        Me.CheckE3_h.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckE3_h.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.CheckE3_h.Location = New System.Drawing.Point(38, 685)
        Me.CheckE3_h.Name = "ChkE3_h"
        Me.CheckE3_h.Size = New System.Drawing.Size(133, 18)
        Me.CheckE3_h.TabIndex = 13
        Me.CheckE3_h.Tag = "h"
        Me.CheckE3_h.Text = "h. 해당사항 없음"
        Me.CheckE3_h.UseVisualStyleBackColor = False
        '
        'LabelX26
        '
        Me.LabelX26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX26.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.LabelX26.FontBold = True
        Me.LabelX26.ForeColor = System.Drawing.Color.Blue
        Me.LabelX26.Location = New System.Drawing.Point(1, 326)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(907, 16)
        Me.LabelX26.TabIndex = 44
        Me.LabelX26.Text = "  E. 배 설 기 능"
        '
        'LabelX66
        '
        Me.LabelX66.AutoSize = True
        Me.LabelX66.BackColor = System.Drawing.Color.Transparent
        Me.LabelX66.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX66.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX66.ForeColor = System.Drawing.Color.Black
        Me.LabelX66.Location = New System.Drawing.Point(14, 380)
        Me.LabelX66.Name = "LabelX66"
        Me.LabelX66.Size = New System.Drawing.Size(112, 19)
        Me.LabelX66.TabIndex = 59
        Me.LabelX66.Text = "2. 소변조절 상태"
        '
        'LabelX60
        '
        Me.LabelX60.AutoSize = True
        Me.LabelX60.BackColor = System.Drawing.Color.Transparent
        Me.LabelX60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX60.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX60.ForeColor = System.Drawing.Color.Black
        Me.LabelX60.Location = New System.Drawing.Point(14, 299)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(120, 19)
        Me.LabelX60.TabIndex = 49
        Me.LabelX60.Text = "11. 와상상태 여부"
        '
        'ChkE3_g
        '
        Me.ChkE3_g.AutoSize = True
        Me.ChkE3_g.BackColor = System.Drawing.Color.Transparent
        Me.ChkE3_g.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.ChkE3_g.Location = New System.Drawing.Point(37, 479)
        Me.ChkE3_g.Name = "ChkE3_g"
        Me.ChkE3_g.Size = New System.Drawing.Size(147, 18)
        Me.ChkE3_g.TabIndex = 11
        Me.ChkE3_g.Tag = "g"
        Me.ChkE3_g.Text = "g. 유치도뇨관 삽입"
        Me.ChkE3_g.UseVisualStyleBackColor = False
        '
        'SpreadD
        '
        Me.SpreadD.AccessibleDescription = "sprD, Sheet1, Row 0, Column 0, 1. 옷벗고 입기"
        Me.SpreadD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpreadD.EditModePermanent = True
        Me.SpreadD.Font = New System.Drawing.Font("돋움", 10.0!)
        Me.SpreadD.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SpreadD.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SpreadD.HorizontalScrollBar.Renderer = FlatScrollBarRenderer21
        Me.SpreadD.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.SpreadD.Location = New System.Drawing.Point(26, 44)
        Me.SpreadD.Name = "sprD"
        Me.SpreadD.RetainSelectionBlock = False
        Me.SpreadD.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprD_Sheet1})
        Me.SpreadD.Size = New System.Drawing.Size(624, 220)
        Me.SpreadD.TabIndex = 1
        Me.SpreadD.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SpreadD.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SpreadD.VerticalScrollBar.Renderer = FlatScrollBarRenderer22
        Me.SpreadD.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprD_Sheet1
        '
        Me.sprD_Sheet1.Reset()
        Me.sprD_Sheet1.SheetName = "Sheet1"
        Me.sprD_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprD_Sheet1.ColumnCount = 7
        Me.sprD_Sheet1.ColumnHeader.RowCount = 2
        Me.sprD_Sheet1.RowCount = 10
        Me.sprD_Sheet1.RowHeader.ColumnCount = 0
        Me.sprD_Sheet1.Cells.Get(0, 0).Value = "1. 옷벗고 입기"
        Me.sprD_Sheet1.Cells.Get(0, 2).Value = False
        Me.sprD_Sheet1.Cells.Get(1, 0).Value = "2. 세수하기"
        Me.sprD_Sheet1.Cells.Get(2, 0).Value = "3. 양치질하기"
        Me.sprD_Sheet1.Cells.Get(3, 0).Value = "4. 목욕하기"
        Me.sprD_Sheet1.Cells.Get(4, 0).Font = Nothing
        Me.sprD_Sheet1.Cells.Get(4, 0).ForeColor = System.Drawing.Color.Red
        Me.sprD_Sheet1.Cells.Get(4, 0).Value = "5. 식사하기"
        Me.sprD_Sheet1.Cells.Get(5, 0).Font = Nothing
        Me.sprD_Sheet1.Cells.Get(5, 0).ForeColor = System.Drawing.Color.Red
        Me.sprD_Sheet1.Cells.Get(5, 0).Value = "6. 체위변경하기"
        Me.sprD_Sheet1.Cells.Get(6, 0).Value = "7. 일어나 앉기"
        Me.sprD_Sheet1.Cells.Get(7, 0).Font = Nothing
        Me.sprD_Sheet1.Cells.Get(7, 0).ForeColor = System.Drawing.Color.Red
        Me.sprD_Sheet1.Cells.Get(7, 0).Value = "8. 옮겨앉기"
        Me.sprD_Sheet1.Cells.Get(8, 0).Value = "9. 방밖으로 나오기"
        Me.sprD_Sheet1.Cells.Get(9, 0).Font = Nothing
        Me.sprD_Sheet1.Cells.Get(9, 0).ForeColor = System.Drawing.Color.Red
        Me.sprD_Sheet1.Cells.Get(9, 0).Value = "10. 화장실 사용하기"
        Me.sprD_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprD_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 2
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "항목"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 1).ColumnSpan = 6
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "기 능 자 립 정 도"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "완전자립"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "감독필요"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "약간의도움"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "상당한도움"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "전적인도움"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 6).Value = "행위발생안함"
        Me.sprD_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprD_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprD_Sheet1.ColumnHeader.Rows.Get(0).Height = 17.0!
        Me.sprD_Sheet1.Columns.Get(0).Locked = True
        Me.sprD_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(0).Width = 137.0!
        CheckBoxCellType41.Caption = "0"
        Me.sprD_Sheet1.Columns.Get(1).CellType = CheckBoxCellType41
        Me.sprD_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(1).Label = "완전자립"
        Me.sprD_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(1).Width = 78.0!
        CheckBoxCellType42.Caption = "1"
        Me.sprD_Sheet1.Columns.Get(2).CellType = CheckBoxCellType42
        Me.sprD_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(2).Label = "감독필요"
        Me.sprD_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(2).Width = 78.0!
        CheckBoxCellType43.Caption = "2"
        Me.sprD_Sheet1.Columns.Get(3).CellType = CheckBoxCellType43
        Me.sprD_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(3).Label = "약간의도움"
        Me.sprD_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(3).Width = 78.0!
        CheckBoxCellType44.Caption = "3"
        Me.sprD_Sheet1.Columns.Get(4).CellType = CheckBoxCellType44
        Me.sprD_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(4).Label = "상당한도움"
        Me.sprD_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(4).Width = 78.0!
        CheckBoxCellType45.Caption = "4"
        Me.sprD_Sheet1.Columns.Get(5).CellType = CheckBoxCellType45
        Me.sprD_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(5).Label = "전적인도움"
        Me.sprD_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(5).Width = 78.0!
        CheckBoxCellType46.Caption = "8"
        Me.sprD_Sheet1.Columns.Get(6).CellType = CheckBoxCellType46
        Me.sprD_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(6).Label = "행위발생안함"
        Me.sprD_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(6).Width = 95.0!
        Me.sprD_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.DefaultStyle.Locked = False
        Me.sprD_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprD_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprD_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprD_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprD_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprD_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprD_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprD_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.SingleSelect
        Me.sprD_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprD_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprD_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprD_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprD_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprD_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprD_Sheet1.Rows.Default.Height = 16.0!
        Me.sprD_Sheet1.Rows.Get(0).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(1).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(2).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(3).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(4).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(5).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(6).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(7).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(8).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(9).Height = 18.0!
        Me.sprD_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.SheetCornerStyle.Locked = False
        Me.sprD_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprD_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprD_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'LabelX67
        '
        Me.LabelX67.AutoSize = True
        Me.LabelX67.BackColor = System.Drawing.Color.Transparent
        Me.LabelX67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX67.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX67.ForeColor = System.Drawing.Color.Black
        Me.LabelX67.Location = New System.Drawing.Point(14, 406)
        Me.LabelX67.Name = "LabelX67"
        Me.LabelX67.Size = New System.Drawing.Size(456, 19)
        Me.LabelX67.TabIndex = 60
        Me.LabelX67.Text = "3. 환자에게 실시하는 배변조절 기구 및 프로그램(해당항목에 모두 체크)"
        '
        'ChkE3_b
        '
        Me.ChkE3_b.AutoSize = True
        Me.ChkE3_b.BackColor = System.Drawing.Color.Transparent
        Me.ChkE3_b.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.ChkE3_b.Location = New System.Drawing.Point(251, 431)
        Me.ChkE3_b.Name = "ChkE3_b"
        Me.ChkE3_b.Size = New System.Drawing.Size(166, 18)
        Me.ChkE3_b.TabIndex = 6
        Me.ChkE3_b.Tag = "b"
        Me.ChkE3_b.Text = "b. 방광 훈련 프로그램"
        Me.ChkE3_b.UseVisualStyleBackColor = False
        '
        'ChkE3_f
        '
        Me.ChkE3_f.AutoSize = True
        Me.ChkE3_f.BackColor = System.Drawing.Color.Transparent
        Me.ChkE3_f.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.ChkE3_f.Location = New System.Drawing.Point(431, 455)
        Me.ChkE3_f.Name = "ChkE3_f"
        Me.ChkE3_f.Size = New System.Drawing.Size(82, 18)
        Me.ChkE3_f.TabIndex = 10
        Me.ChkE3_f.Tag = "f"
        Me.ChkE3_f.Text = "f. 인공루"
        Me.ChkE3_f.UseVisualStyleBackColor = False
        '
        'ChkE3_c
        '
        Me.ChkE3_c.AutoSize = True
        Me.ChkE3_c.BackColor = System.Drawing.Color.Transparent
        Me.ChkE3_c.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.ChkE3_c.Location = New System.Drawing.Point(431, 431)
        Me.ChkE3_c.Name = "ChkE3_c"
        Me.ChkE3_c.Size = New System.Drawing.Size(119, 18)
        Me.ChkE3_c.TabIndex = 7
        Me.ChkE3_c.Tag = "c"
        Me.ChkE3_c.Text = "c. 규칙적 도뇨"
        Me.ChkE3_c.UseVisualStyleBackColor = False
        '
        'ChkE3_e
        '
        Me.ChkE3_e.AutoSize = True
        Me.ChkE3_e.BackColor = System.Drawing.Color.Transparent
        Me.ChkE3_e.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.ChkE3_e.Location = New System.Drawing.Point(251, 455)
        Me.ChkE3_e.Name = "ChkE3_e"
        Me.ChkE3_e.Size = New System.Drawing.Size(171, 18)
        Me.ChkE3_e.TabIndex = 9
        Me.ChkE3_e.Tag = "e"
        Me.ChkE3_e.Text = "e. 패드, 팬티형 기저귀"
        Me.ChkE3_e.UseVisualStyleBackColor = False
        '
        'ChkE3_a
        '
        Me.ChkE3_a.AutoSize = True
        Me.ChkE3_a.BackColor = System.Drawing.Color.Transparent
        Me.ChkE3_a.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.ChkE3_a.Location = New System.Drawing.Point(37, 431)
        Me.ChkE3_a.Name = "ChkE3_a"
        Me.ChkE3_a.Size = New System.Drawing.Size(208, 18)
        Me.ChkE3_a.TabIndex = 5
        Me.ChkE3_a.Tag = "a"
        Me.ChkE3_a.Text = "a. 일정하게 짜여진 배뇨계획"
        Me.ChkE3_a.UseVisualStyleBackColor = False
        '
        'ChkE3_d
        '
        Me.ChkE3_d.AutoSize = True
        Me.ChkE3_d.BackColor = System.Drawing.Color.Transparent
        Me.ChkE3_d.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.ChkE3_d.Location = New System.Drawing.Point(37, 455)
        Me.ChkE3_d.Name = "ChkE3_d"
        Me.ChkE3_d.Size = New System.Drawing.Size(173, 18)
        Me.ChkE3_d.TabIndex = 8
        Me.ChkE3_d.Tag = "d"
        Me.ChkE3_d.Text = "d. 외부(콘돔형) 카테터"
        Me.ChkE3_d.UseVisualStyleBackColor = False
        '
        'tabiDE
        '
        Me.tabiDE.AttachedControl = Me.pnlMain_DE
        Me.tabiDE.Name = "tabiDE"
        Me.tabiDE.Text = "D.신체/E.배설"
        '
        'pnlMain_A
        '
        Me.pnlMain_A.AutoScroll = True
        Me.pnlMain_A.Controls.Add(Me.btnEraseNur)
        Me.pnlMain_A.Controls.Add(Me.btnEraseDoc)
        Me.pnlMain_A.Controls.Add(Me.LabelX7)
        Me.pnlMain_A.Controls.Add(Me.btnA9)
        Me.pnlMain_A.Controls.Add(Me.txtA9L)
        Me.pnlMain_A.Controls.Add(Me.txtA9H)
        Me.pnlMain_A.Controls.Add(Me.pnlA10)
        Me.pnlMain_A.Controls.Add(Me.pnlA14)
        Me.pnlMain_A.Controls.Add(Me.SectionA13Panel)
        Me.pnlMain_A.Controls.Add(Me.pnlA12b)
        Me.pnlMain_A.Controls.Add(Me.txtysmyung)
        Me.pnlMain_A.Controls.Add(Me.txtyscode)
        Me.pnlMain_A.Controls.Add(Me.lblDoctorSign)
        Me.pnlMain_A.Controls.Add(Me.picDoctorSign)
        Me.pnlMain_A.Controls.Add(Me.txtDoctor)
        Me.pnlMain_A.Controls.Add(Me.LabelX8)
        Me.pnlMain_A.Controls.Add(Me.LabelX6)
        Me.pnlMain_A.Controls.Add(Me.LabelX5)
        Me.pnlMain_A.Controls.Add(Me.SectionA11Panel)
        Me.pnlMain_A.Controls.Add(Me.LabelX4)
        Me.pnlMain_A.Controls.Add(Me.Label2)
        Me.pnlMain_A.Controls.Add(Me.SectionA12aPanel)
    End Sub
End Class
End Namespace
