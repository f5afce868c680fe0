Namespace dalnoRen
Partial Class 환자평가표090
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType2 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType3 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType4 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType5 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType6 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Me.pnlC4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlC4.Controls.Add(Me.optC4_1)
        Me.pnlC4.Controls.Add(Me.optC4_0)
        Me.pnlC4.Location = New System.Drawing.Point(207, 243)
        Me.pnlC4.Name = "pnlC4"
        Me.pnlC4.Size = New System.Drawing.Size(153, 22)
        Me.pnlC4.TabIndex = 6
        '
        'optC4_1
        '
        Me.optC4_1.AutoSize = True
        Me.optC4_1.BackColor = System.Drawing.Color.Transparent
        Me.optC4_1.Location = New System.Drawing.Point(92, 1)
        Me.optC4_1.Name = "optC4_1"
        Me.optC4_1.Size = New System.Drawing.Size(49, 16)
        Me.optC4_1.TabIndex = 4
        Me.optC4_1.Text = "1. 예"
        Me.optC4_1.UseVisualStyleBackColor = False
        '
        'optC4_0
        '
        Me.optC4_0.AutoSize = True
        Me.optC4_0.BackColor = System.Drawing.Color.Transparent
        Me.optC4_0.Checked = True
        Me.optC4_0.Location = New System.Drawing.Point(3, 1)
        Me.optC4_0.Name = "optC4_0"
        Me.optC4_0.Size = New System.Drawing.Size(73, 16)
        Me.optC4_0.TabIndex = 3
        Me.optC4_0.TabStop = True
        Me.optC4_0.Text = "0. 아니오"
        Me.optC4_0.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(246, 648)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 14)
        Me.Label7.TabIndex = 199
        Me.Label7.Text = "b-1. 점수(점)"
        '
        'pnlC6
        '
        Me.pnlC6.BackColor = System.Drawing.Color.White
        Me.pnlC6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlC6.Controls.Add(Me.optC6a_1)
        Me.pnlC6.Controls.Add(Me.optC6a_0)
        Me.pnlC6.Location = New System.Drawing.Point(559, 565)
        Me.pnlC6.Name = "pnlC6"
        Me.pnlC6.Size = New System.Drawing.Size(153, 22)
        Me.pnlC6.TabIndex = 8
        '
        'optC6a_1
        '
        Me.optC6a_1.AutoSize = True
        Me.optC6a_1.BackColor = System.Drawing.Color.Transparent
        Me.optC6a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC6a_1.Location = New System.Drawing.Point(94, 1)
        Me.optC6a_1.Name = "optC6a_1"
        Me.optC6a_1.Size = New System.Drawing.Size(57, 18)
        Me.optC6a_1.TabIndex = 4
        Me.optC6a_1.Text = "1. 예"
        Me.optC6a_1.UseVisualStyleBackColor = False
        '
        'optC6a_0
        '
        Me.optC6a_0.AutoSize = True
        Me.optC6a_0.BackColor = System.Drawing.Color.Transparent
        Me.optC6a_0.Checked = True
        Me.optC6a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC6a_0.Location = New System.Drawing.Point(3, 1)
        Me.optC6a_0.Name = "optC6a_0"
        Me.optC6a_0.Size = New System.Drawing.Size(85, 18)
        Me.optC6a_0.TabIndex = 3
        Me.optC6a_0.TabStop = True
        Me.optC6a_0.Text = "0. 아니오"
        Me.optC6a_0.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(28, 627)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(318, 14)
        Me.Label8.TabIndex = 198
        Me.Label8.Text = "a. CDR(Clinical Dementia Rating) 검사실시 여부"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(28, 570)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(525, 14)
        Me.Label3.TabIndex = 190
        Me.Label3.Text = "a. 평가표 작성일로부터 지난 6개월 이내 K-MMSE(또는 MMSE-K) 검사실시 여부"
        '
        'pnlC7a
        '
        Me.pnlC7a.BackColor = System.Drawing.Color.White
        Me.pnlC7a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlC7a.Controls.Add(Me.optC7a_1)
        Me.pnlC7a.Controls.Add(Me.optC7a_0)
        Me.pnlC7a.Location = New System.Drawing.Point(389, 622)
        Me.pnlC7a.Name = "pnlC7a"
        Me.pnlC7a.Size = New System.Drawing.Size(153, 22)
        Me.pnlC7a.TabIndex = 11
        '
        'optC7a_1
        '
        Me.optC7a_1.AutoSize = True
        Me.optC7a_1.BackColor = System.Drawing.Color.Transparent
        Me.optC7a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC7a_1.Location = New System.Drawing.Point(94, 1)
        Me.optC7a_1.Name = "optC7a_1"
        Me.optC7a_1.Size = New System.Drawing.Size(57, 18)
        Me.optC7a_1.TabIndex = 4
        Me.optC7a_1.Text = "1. 예"
        Me.optC7a_1.UseVisualStyleBackColor = False
        '
        'optC7a_0
        '
        Me.optC7a_0.AutoSize = True
        Me.optC7a_0.BackColor = System.Drawing.Color.Transparent
        Me.optC7a_0.Checked = True
        Me.optC7a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC7a_0.Location = New System.Drawing.Point(3, 1)
        Me.optC7a_0.Name = "optC7a_0"
        Me.optC7a_0.Size = New System.Drawing.Size(85, 18)
        Me.optC7a_0.TabIndex = 3
        Me.optC7a_0.TabStop = True
        Me.optC7a_0.Text = "0. 아니오"
        Me.optC7a_0.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(246, 591)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 14)
        Me.Label4.TabIndex = 191
        Me.Label4.Text = "b-1. 점수(점)"
        '
        'LabelX9
        '
        Me.LabelX9.AutoSize = True
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX9.ForeColor = System.Drawing.Color.Black
        Me.LabelX9.Location = New System.Drawing.Point(14, 609)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(109, 19)
        Me.LabelX9.TabIndex = 193
        Me.LabelX9.Text = "7. 치매척도 검사"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(383, 591)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 14)
        Me.Label5.TabIndex = 192
        Me.Label5.Text = "b-2. 검사일"
        '
        'tabiBC
        '
        Me.tabiBC.AttachedControl = Me.pnlMain_BC
        Me.tabiBC.Name = "tabiBC"
        Me.tabiBC.Text = "B.의식/C.인지"
        '
        'pnlMain_DE
        '
        Me.pnlMain_DE.AutoScroll = True
        Me.pnlMain_DE.Controls.Add(Me.Label64)
        Me.pnlMain_DE.Controls.Add(Me.btnE3_g)
        Me.pnlMain_DE.Controls.Add(Me.btnD)
        Me.pnlMain_DE.Controls.Add(Me.SectionE4Panel)
        Me.pnlMain_DE.Controls.Add(Me.LabelX25)
        Me.pnlMain_DE.Controls.Add(Me.LabelX10)
        Me.pnlMain_DE.Controls.Add(Me.txtADL)
        Me.pnlMain_DE.Controls.Add(Me.SectionE3DateInput1)
        Me.pnlMain_DE.Controls.Add(Me.Label14)
        Me.pnlMain_DE.Controls.Add(Me.SectionD11Panel)
        Me.pnlMain_DE.Controls.Add(Me.Panel14)
        Me.pnlMain_DE.Controls.Add(Me.LabelX57)
        Me.pnlMain_DE.Controls.Add(Me.Panel13)
        Me.pnlMain_DE.Controls.Add(Me.LabelX58)
        Me.pnlMain_DE.Controls.Add(Me.LabelX65)
        Me.pnlMain_DE.Controls.Add(Me.SectionE3CheckH)
        Me.pnlMain_DE.Controls.Add(Me.LabelX26)
        Me.pnlMain_DE.Controls.Add(Me.LabelX66)
        Me.pnlMain_DE.Controls.Add(Me.LabelX60)
        Me.pnlMain_DE.Controls.Add(Me.E3gCheckBoxControl)
        Me.pnlMain_DE.Controls.Add(Me.AssessmentSpread)
        Me.pnlMain_DE.Controls.Add(Me.LabelX67)
        Me.pnlMain_DE.Controls.Add(Me.SectionE3CheckB)
        Me.pnlMain_DE.Controls.Add(Me.SectionE3CheckF)
        Me.pnlMain_DE.Controls.Add(Me.SectionE3CheckC)
        Me.pnlMain_DE.Controls.Add(Me.SectionE3CheckE)
        Me.pnlMain_DE.Controls.Add(Me.SectionE3CheckA)
        Me.pnlMain_DE.Controls.Add(Me.SectionE3CheckD)
        Me.pnlMain_DE.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMain_DE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain_DE.Location = New System.Drawing.Point(0, 26)
        Me.pnlMain_DE.Name = "pnlMain_DE"
        Me.pnlMain_DE.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMain_DE.Size = New System.Drawing.Size(816, 725)
        '
        '
        '
        Me.pnlMain_DE.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlMain_DE.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlMain_DE.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pnlMain_DE.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnlMain_DE.Style.GradientAngle = 90
        Me.pnlMain_DE.TabIndex = 9
        Me.pnlMain_DE.TabItem = Me.tabiDE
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
        Me.Label64.Text = "※ ADL 평가기준별 점수:  완전자립 1점, 감독필요 2점, 약간의 도움 3점, 상당한도움 4점, 전적인 도움과 행위발생 안함은 5점" &
    "임."
        '
        'btnE3_g
        '
        Me.btnE3_g.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnE3_g.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnE3_g.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnE3_g.Location = New System.Drawing.Point(187, 476)
        Me.btnE3_g.Name = "btnE3_g"
        Me.btnE3_g.Size = New System.Drawing.Size(25, 23)
        Me.btnE3_g.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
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
        Me.btnD.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnD.Location = New System.Drawing.Point(481, 19)
        Me.btnD.Name = "btnD"
        Me.btnD.Size = New System.Drawing.Size(25, 23)
        Me.btnD.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.btnD.Symbol = ChrW(&HF002)
        Me.btnD.SymbolSize = 13.0!
        Me.btnD.TabIndex = 244
        Me.btnD.TabStop = False
        Me.btnD.Tag = "Select"
        Me.btnD.TextColor = System.Drawing.Color.White
        '
        'SectionE4Panel
        '
        Me.SectionE4Panel.BackColor = System.Drawing.Color.White
        Me.SectionE4Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SectionE4Panel.Controls.Add(Me.optE4_1)
        Me.SectionE4Panel.Controls.Add(Me.optE4_0)
        Me.SectionE4Panel.Location = New System.Drawing.Point(160, 524)
        Me.SectionE4Panel.Name = "pnlE4"
        Me.SectionE4Panel.Size = New System.Drawing.Size(153, 22)
        Me.SectionE4Panel.TabIndex = 14
        '
        'optE4_1
        '
        Me.optE4_1.AutoSize = True
        Me.optE4_1.BackColor = System.Drawing.Color.Transparent
        Me.optE4_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE4_1.Location = New System.Drawing.Point(89, 1)
        Me.optE4_1.Name = "optE4_1"
        Me.optE4_1.Size = New System.Drawing.Size(57, 18)
        Me.optE4_1.TabIndex = 4
        Me.optE4_1.Text = "1. 예"
        Me.optE4_1.UseVisualStyleBackColor = False
        '
        'optE4_0
        '
        Me.optE4_0.AutoSize = True
        Me.optE4_0.BackColor = System.Drawing.Color.Transparent
        Me.optE4_0.Checked = True
        Me.optE4_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE4_0.Location = New System.Drawing.Point(3, 1)
        Me.optE4_0.Name = "optE4_0"
        Me.optE4_0.Size = New System.Drawing.Size(85, 18)
        Me.optE4_0.TabIndex = 3
        Me.optE4_0.TabStop = True
        Me.optE4_0.Text = "0. 아니오"
        Me.optE4_0.UseVisualStyleBackColor = False
        '
        'LabelX25
        '
        Me.LabelX25.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        '
        '
        '
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX25.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.LabelX25.FontBold = True
        Me.LabelX25.ForeColor = System.Drawing.Color.Blue
        Me.LabelX25.Location = New System.Drawing.Point(1, 1)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(814, 16)
        Me.LabelX25.TabIndex = 74
        Me.LabelX25.Text = "  D. 신 체 기 능"
        '
        'LabelX10
        '
        Me.LabelX10.AutoSize = True
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX10.ForeColor = System.Drawing.Color.Black
        Me.LabelX10.Location = New System.Drawing.Point(14, 527)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(140, 19)
        Me.LabelX10.TabIndex = 193
        Me.LabelX10.Text = "4. 배뇨일지 작성여부"
        '
        'txtADL
        '
        '
        '
        '
        Me.txtADL.Border.Class = "TextBoxBorder"
        Me.txtADL.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtADL.Location = New System.Drawing.Point(592, 19)
        Me.txtADL.Name = "txtADL"
        Me.txtADL.PreventEnterBeep = True
        Me.txtADL.ReadOnly = True
        Me.txtADL.Size = New System.Drawing.Size(62, 21)
        Me.txtADL.TabIndex = 178
        Me.txtADL.TabStop = False
        '
        'SectionE3DateInput1
        '
        '
        '
        '
        Me.SectionE3DateInput1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SectionE3DateInput1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionE3DateInput1.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.SectionE3DateInput1.Enabled = False
        Me.SectionE3DateInput1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionE3DateInput1.ForeColor = System.Drawing.Color.Red
        Me.SectionE3DateInput1.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.SectionE3DateInput1.IsPopupCalendarOpen = False
        Me.SectionE3DateInput1.Location = New System.Drawing.Point(432, 477)
        '
        '
        '
        Me.SectionE3DateInput1.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionE3DateInput1.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.SectionE3DateInput1.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.SectionE3DateInput1.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.SectionE3DateInput1.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.SectionE3DateInput1.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.SectionE3DateInput1.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.SectionE3DateInput1.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.SectionE3DateInput1.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.SectionE3DateInput1.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionE3DateInput1.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.SectionE3DateInput1.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.SectionE3DateInput1.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.SectionE3DateInput1.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.SectionE3DateInput1.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionE3DateInput1.MonthCalendar.TodayButtonVisible = True
        Me.SectionE3DateInput1.Name = "dtiE3g_1"
        Me.SectionE3DateInput1.Size = New System.Drawing.Size(105, 22)
        Me.SectionE3DateInput1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.SectionE3DateInput1.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label14.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label14.Location = New System.Drawing.Point(225, 481)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(206, 14)
        Me.Label14.TabIndex = 191
        Me.Label14.Text = "g-1. 유치도뇨관 삽입/교체일자"
        '
        'SectionD11Panel
        '
        Me.SectionD11Panel.BackColor = System.Drawing.Color.White
        Me.SectionD11Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SectionD11Panel.Controls.Add(Me.optD11_1)
        Me.SectionD11Panel.Controls.Add(Me.optD11_0)
        Me.SectionD11Panel.Location = New System.Drawing.Point(140, 296)
        Me.SectionD11Panel.Name = "pnlD11"
        Me.SectionD11Panel.Size = New System.Drawing.Size(153, 22)
        Me.SectionD11Panel.TabIndex = 2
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
        '
        '
        '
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
        'LabelX58
        '
        Me.LabelX58.AutoSize = True
        Me.LabelX58.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX58.ForeColor = System.Drawing.Color.Blue
        Me.LabelX58.Location = New System.Drawing.Point(558, 23)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(34, 17)
        Me.LabelX58.TabIndex = 46
        Me.LabelX58.Text = "ADL"
        Me.LabelX58.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX65
        '
        Me.LabelX65.AutoSize = True
        Me.LabelX65.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX65.ForeColor = System.Drawing.Color.Black
        Me.LabelX65.Location = New System.Drawing.Point(14, 350)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.Size = New System.Drawing.Size(112, 19)
        Me.LabelX65.TabIndex = 58
        Me.LabelX65.Text = "1. 대변조절 상태"
        '
        'SectionE3CheckH
        '
        Me.SectionE3CheckH.AutoSize = True
        Me.SectionE3CheckH.BackColor = System.Drawing.Color.Transparent
        Me.SectionE3CheckH.Checked = True
        Me.SectionE3CheckH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SectionE3CheckH.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.SectionE3CheckH.Location = New System.Drawing.Point(37, 503)
        Me.SectionE3CheckH.Name = "ChkE3_h"
        Me.SectionE3CheckH.Size = New System.Drawing.Size(133, 18)
        Me.SectionE3CheckH.TabIndex = 13
        Me.SectionE3CheckH.Text = "h. 해당사항 없음"
        Me.SectionE3CheckH.UseVisualStyleBackColor = False
        '
        'LabelX26
        '
        Me.LabelX26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX26.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        '
        '
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.LabelX26.FontBold = True
        Me.LabelX26.ForeColor = System.Drawing.Color.Blue
        Me.LabelX26.Location = New System.Drawing.Point(1, 326)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(813, 16)
        Me.LabelX26.TabIndex = 44
        Me.LabelX26.Text = "  E. 배 설 기 능"
        '
        'LabelX66
        '
        Me.LabelX66.AutoSize = True
        Me.LabelX66.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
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
        '
        '
        '
        Me.LabelX60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX60.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX60.ForeColor = System.Drawing.Color.Black
        Me.LabelX60.Location = New System.Drawing.Point(14, 299)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(120, 19)
        Me.LabelX60.TabIndex = 49
        Me.LabelX60.Text = "11. 와상상태 여부"
        '
        'E3gCheckBoxControl
        '
        Me.E3gCheckBoxControl.AutoSize = True
        Me.E3gCheckBoxControl.BackColor = System.Drawing.Color.Transparent
        Me.E3gCheckBoxControl.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.E3gCheckBoxControl.Location = New System.Drawing.Point(37, 479)
        Me.E3gCheckBoxControl.Name = "ChkE3_g"
        Me.E3gCheckBoxControl.Size = New System.Drawing.Size(147, 18)
        Me.E3gCheckBoxControl.TabIndex = 11
        Me.E3gCheckBoxControl.Text = "g. 유치도뇨관 삽입"
        Me.E3gCheckBoxControl.UseVisualStyleBackColor = False
        '
        'AssessmentSpread
        '
        Me.AssessmentSpread.AccessibleDescription = "FpSpread4, Sheet1, Row 0, Column 0, 1. 옷벗고 입기"
        Me.AssessmentSpread.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssessmentSpread.EditModePermanent = True
        Me.AssessmentSpread.Font = New System.Drawing.Font("돋움", 10.0!)
        Me.AssessmentSpread.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.AssessmentSpread.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AssessmentSpread.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.AssessmentSpread.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.AssessmentSpread.Location = New System.Drawing.Point(26, 44)
        Me.AssessmentSpread.Name = "sprD"
        Me.AssessmentSpread.RetainSelectionBlock = False
        Me.AssessmentSpread.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprD_Sheet1})
        Me.AssessmentSpread.Size = New System.Drawing.Size(624, 220)
        Me.AssessmentSpread.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.AssessmentSpread.TabIndex = 1
        Me.AssessmentSpread.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.AssessmentSpread.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AssessmentSpread.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.AssessmentSpread.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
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
        Me.sprD_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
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
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 2
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "항목"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 1).ColumnSpan = 6
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "기 능 자 립 정 도"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = vbNewLine
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = vbNewLine
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = vbNewLine
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = vbNewLine
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = vbNewLine
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "완전자립"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "감독필요"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "약간의도움"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "상당한도움"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "전적인도움"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 6).Value = "행위발생안함"
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.ColumnHeader.Rows.Get(0).Height = 17.0!
        Me.sprD_Sheet1.Columns.Get(0).Locked = True
        Me.sprD_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(0).Width = 137.0!
        CheckBoxCellType1.Caption = "0"
        Me.sprD_Sheet1.Columns.Get(1).CellType = CheckBoxCellType1
        Me.sprD_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(1).Label = "완전자립"
        Me.sprD_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(1).Width = 78.0!
        CheckBoxCellType2.Caption = "1"
        Me.sprD_Sheet1.Columns.Get(2).CellType = CheckBoxCellType2
        Me.sprD_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(2).Label = "감독필요"
        Me.sprD_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(2).Width = 78.0!
        CheckBoxCellType3.Caption = "2"
        Me.sprD_Sheet1.Columns.Get(3).CellType = CheckBoxCellType3
        Me.sprD_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(3).Label = "약간의도움"
        Me.sprD_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(3).Width = 78.0!
        CheckBoxCellType4.Caption = "3"
        Me.sprD_Sheet1.Columns.Get(4).CellType = CheckBoxCellType4
        Me.sprD_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(4).Label = "상당한도움"
        Me.sprD_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(4).Width = 78.0!
        CheckBoxCellType5.Caption = "4"
        Me.sprD_Sheet1.Columns.Get(5).CellType = CheckBoxCellType5
        Me.sprD_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(5).Label = "전적인도움"
        Me.sprD_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(5).Width = 78.0!
        CheckBoxCellType6.Caption = "8"
        Me.sprD_Sheet1.Columns.Get(6).CellType = CheckBoxCellType6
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
        Me.sprD_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprD_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprD_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprD_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprD_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprD_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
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
        Me.sprD_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'LabelX67
        '
        Me.LabelX67.AutoSize = True
        Me.LabelX67.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX67.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX67.ForeColor = System.Drawing.Color.Black
        Me.LabelX67.Location = New System.Drawing.Point(14, 406)
        Me.LabelX67.Name = "LabelX67"
        Me.LabelX67.Size = New System.Drawing.Size(456, 19)
        Me.LabelX67.TabIndex = 60
        Me.LabelX67.Text = "3. 환자에게 실시하는 배변조절 기구 및 프로그램(해당항목에 모두 체크)"
        '
        'SectionE3CheckB
        '
        Me.SectionE3CheckB.AutoSize = True
        Me.SectionE3CheckB.BackColor = System.Drawing.Color.Transparent
        Me.SectionE3CheckB.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.SectionE3CheckB.Location = New System.Drawing.Point(251, 431)
        Me.SectionE3CheckB.Name = "ChkE3_b"
        Me.SectionE3CheckB.Size = New System.Drawing.Size(166, 18)
        Me.SectionE3CheckB.TabIndex = 6
        Me.SectionE3CheckB.Text = "b. 방광 훈련 프로그램"
        Me.SectionE3CheckB.UseVisualStyleBackColor = False
        '
        'SectionE3CheckF
        '
        Me.SectionE3CheckF.AutoSize = True
        Me.SectionE3CheckF.BackColor = System.Drawing.Color.Transparent
        Me.SectionE3CheckF.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.SectionE3CheckF.Location = New System.Drawing.Point(431, 455)
        Me.SectionE3CheckF.Name = "ChkE3_f"
        Me.SectionE3CheckF.Size = New System.Drawing.Size(82, 18)
        Me.SectionE3CheckF.TabIndex = 10
        Me.SectionE3CheckF.Text = "f. 인공루"
        Me.SectionE3CheckF.UseVisualStyleBackColor = False
        '
        'SectionE3CheckC
        '
        Me.SectionE3CheckC.AutoSize = True
        Me.SectionE3CheckC.BackColor = System.Drawing.Color.Transparent
        Me.SectionE3CheckC.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.SectionE3CheckC.Location = New System.Drawing.Point(431, 431)
        Me.SectionE3CheckC.Name = "ChkE3_c"
        Me.SectionE3CheckC.Size = New System.Drawing.Size(119, 18)
        Me.SectionE3CheckC.TabIndex = 7
        Me.SectionE3CheckC.Text = "c. 규칙적 도뇨"
        Me.SectionE3CheckC.UseVisualStyleBackColor = False
        '
        'SectionE3CheckE
        '
        Me.SectionE3CheckE.AutoSize = True
        Me.SectionE3CheckE.BackColor = System.Drawing.Color.Transparent
        Me.SectionE3CheckE.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.SectionE3CheckE.Location = New System.Drawing.Point(251, 455)
        Me.SectionE3CheckE.Name = "ChkE3_e"
        Me.SectionE3CheckE.Size = New System.Drawing.Size(171, 18)
        Me.SectionE3CheckE.TabIndex = 9
        Me.SectionE3CheckE.Text = "e. 패드, 팬티형 기저귀"
        Me.SectionE3CheckE.UseVisualStyleBackColor = False
        '
        'SectionE3CheckA
        '
        Me.SectionE3CheckA.AutoSize = True
        Me.SectionE3CheckA.BackColor = System.Drawing.Color.Transparent
        Me.SectionE3CheckA.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.SectionE3CheckA.Location = New System.Drawing.Point(37, 431)
        Me.SectionE3CheckA.Name = "ChkE3_a"
        Me.SectionE3CheckA.Size = New System.Drawing.Size(208, 18)
        Me.SectionE3CheckA.TabIndex = 5
        Me.SectionE3CheckA.Text = "a. 일정하게 짜여진 배뇨계획"
        Me.SectionE3CheckA.UseVisualStyleBackColor = False
        '
        'SectionE3CheckD
        '
        Me.SectionE3CheckD.AutoSize = True
        Me.SectionE3CheckD.BackColor = System.Drawing.Color.Transparent
        Me.SectionE3CheckD.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.SectionE3CheckD.Location = New System.Drawing.Point(37, 455)
        Me.SectionE3CheckD.Name = "ChkE3_d"
        Me.SectionE3CheckD.Size = New System.Drawing.Size(173, 18)
        Me.SectionE3CheckD.TabIndex = 8
        Me.SectionE3CheckD.Text = "d. 외부(콘돔형) 카테터"
        Me.SectionE3CheckD.UseVisualStyleBackColor = False
        '
        'tabiDE
        '
        Me.tabiDE.AttachedControl = Me.pnlMain_DE
        Me.tabiDE.Name = "tabiDE"
        Me.tabiDE.Text = "D.신체/E.배설"
        '
        'pnlMain_FG
        '
        Me.pnlMain_FG.AutoScroll = True
        Me.pnlMain_FG.Controls.Add(Me.CheckF1T)
        Me.pnlMain_FG.Controls.Add(Me.CheckF1H)
        Me.pnlMain_FG.Controls.Add(Me.CheckF1R)
        Me.pnlMain_FG.Controls.Add(Me.Group2cPanel)
        Me.pnlMain_FG.Controls.Add(Me.txtF1a2b_1)
        Me.pnlMain_FG.Controls.Add(Me.btnG3a)
        Me.pnlMain_FG.Controls.Add(Me.LabelX28)
        Me.pnlMain_FG.Controls.Add(Me.btnG3b)
        Me.pnlMain_FG.Controls.Add(Me.Section1a1aPanel)
        Me.pnlMain_FG.Controls.Add(Me.Panel23)
        Me.pnlMain_FG.Controls.Add(Me.Panel19)
        Me.pnlMain_FG.Controls.Add(Me.Section1a2aPanel)
        Me.pnlMain_FG.Controls.Add(Me.Label36)
        Me.pnlMain_FG.Controls.Add(Me.Label48)
        Me.pnlMain_FG.Controls.Add(Me.btnG1a_1)
        Me.pnlMain_FG.Controls.Add(Me.LabelX68)
        Me.pnlMain_FG.Controls.Add(Me.Label32)
        Me.pnlMain_FG.Controls.Add(Me.btnF1a2a)
        Me.pnlMain_FG.Controls.Add(Me.Label30)
        Me.pnlMain_FG.Controls.Add(Me.CheckF1U)
        Me.pnlMain_FG.Controls.Add(Me.Label26)
        Me.pnlMain_FG.Controls.Add(Me.Label45)
        Me.pnlMain_FG.Controls.Add(Me.Label25)
        Me.pnlMain_FG.Controls.Add(Me.CheckF1V)
        Me.pnlMain_FG.Controls.Add(Me.Label24)
        Me.pnlMain_FG.Controls.Add(Me.Label44)
        Me.pnlMain_FG.Controls.Add(Me.btnG2b)
        Me.pnlMain_FG.Controls.Add(Me.CheckF1W)
        Me.pnlMain_FG.Controls.Add(Me.txtG2b_3)
        Me.pnlMain_FG.Controls.Add(Me.btnF1a1b_2)
        Me.pnlMain_FG.Controls.Add(Me.txtG2b_2)
        Me.pnlMain_FG.Controls.Add(Me.CheckF1S)
        Me.pnlMain_FG.Controls.Add(Me.txtG2b_1)
        Me.pnlMain_FG.Controls.Add(Me.btnF1a1b_1)
        Me.pnlMain_FG.Controls.Add(Me.txtG1a_1)
        Me.pnlMain_FG.Controls.Add(Me.LabelX77)
        Me.pnlMain_FG.Controls.Add(Me.Panel24)
        Me.pnlMain_FG.Controls.Add(Me.Label31)
        Me.pnlMain_FG.Controls.Add(Me.Label29)
        Me.pnlMain_FG.Controls.Add(Me.txtF1a1b_2)
        Me.pnlMain_FG.Controls.Add(Me.Label28)
        Me.pnlMain_FG.Controls.Add(Me.CheckF2A)
        Me.pnlMain_FG.Controls.Add(Me.Label27)
        Me.pnlMain_FG.Controls.Add(Me.txtF1a1b_1)
        Me.pnlMain_FG.Controls.Add(Me.Label23)
        Me.pnlMain_FG.Controls.Add(Me.CheckF1Q)
        Me.pnlMain_FG.Controls.Add(Me.Panel21)
        Me.pnlMain_FG.Controls.Add(Me.Section1CheckAb)
    End Sub

End Class
End Namespace
