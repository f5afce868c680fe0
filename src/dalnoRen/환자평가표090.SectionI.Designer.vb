Namespace dalnoRen
Partial Public Class 환자평가표090
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()

        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.LabelX83.ForeColor = System.Drawing.Color.Black
        Me.LabelX83.Location = New System.Drawing.Point(14, 683)
        Me.LabelX83.Name = "LabelX83"
        Me.LabelX83.Size = New System.Drawing.Size(78, 19)
        Me.LabelX83.TabIndex = 159
        Me.LabelX83.Text = "4. 말기질환"
        Me.Section1CheckY.AutoSize = True
        Me.Section1CheckY.BackColor = System.Drawing.Color.Transparent
        Me.Section1CheckY.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Section1CheckY.Location = New System.Drawing.Point(264, 263)
        Me.Section1CheckY.Name = "chkF1_y"
        Me.Section1CheckY.Size = New System.Drawing.Size(80, 17)
        Me.Section1CheckY.TabIndex = 31
        Me.Section1CheckY.Text = "y. 심부전"
        Me.Section1CheckY.UseVisualStyleBackColor = False
        Me.CheckG1B.AutoSize = True
        Me.CheckG1B.BackColor = System.Drawing.Color.Transparent
        Me.CheckG1B.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckG1B.Location = New System.Drawing.Point(27, 458)
        Me.CheckG1B.Name = "chkG1_b"
        Me.CheckG1B.Size = New System.Drawing.Size(68, 17)
        Me.CheckG1B.TabIndex = 46
        Me.CheckG1B.Text = "b. 탈수"
        Me.CheckG1B.UseVisualStyleBackColor = False
        Me.CheckF1O.AutoSize = True
        Me.CheckF1O.BackColor = System.Drawing.Color.Transparent
        Me.CheckF1O.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckF1O.Location = New System.Drawing.Point(423, 187)
        Me.CheckF1O.Name = "chkF1_o"
        Me.CheckF1O.Size = New System.Drawing.Size(128, 17)
        Me.CheckF1O.TabIndex = 21
        Me.CheckF1O.Text = "o. 헌팅톤병(G10)"
        Me.CheckF1O.UseVisualStyleBackColor = False
        Me.CheckG1C.AutoSize = True
        Me.CheckG1C.BackColor = System.Drawing.Color.Transparent
        Me.CheckG1C.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckG1C.Location = New System.Drawing.Point(100, 458)
        Me.CheckG1C.Name = "chkG1_c"
        Me.CheckG1C.Size = New System.Drawing.Size(68, 17)
        Me.CheckG1C.TabIndex = 47
        Me.CheckG1C.Text = "c. 구토"
        Me.CheckG1C.UseVisualStyleBackColor = False
        Me.Section1CheckX.AutoSize = True
        Me.Section1CheckX.BackColor = System.Drawing.Color.Transparent
        Me.Section1CheckX.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Section1CheckX.Location = New System.Drawing.Point(135, 263)
        Me.Section1CheckX.Name = "chkF1_x"
        Me.Section1CheckX.Size = New System.Drawing.Size(93, 17)
        Me.Section1CheckX.TabIndex = 30
        Me.Section1CheckX.Text = "x. 고지혈증"
        Me.Section1CheckX.UseVisualStyleBackColor = False
        Me.CheckG1D.AutoSize = True
        Me.CheckG1D.BackColor = System.Drawing.Color.Transparent
        Me.CheckG1D.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckG1D.Location = New System.Drawing.Point(173, 458)
        Me.CheckG1D.Name = "chkG1_d"
        Me.CheckG1D.Size = New System.Drawing.Size(94, 17)
        Me.CheckG1D.TabIndex = 48
        Me.CheckG1D.Text = "d. 체내출혈"
        Me.CheckG1D.UseVisualStyleBackColor = False
        Me.CheckF2D.AutoSize = True
        Me.CheckF2D.BackColor = System.Drawing.Color.Transparent
        Me.CheckF2D.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckF2D.Location = New System.Drawing.Point(27, 339)
        Me.CheckF2D.Name = "chkF2_d"
        Me.CheckF2D.Size = New System.Drawing.Size(314, 17)
        Me.CheckF2D.TabIndex = 38
        Me.CheckF2D.Text = "d. 상세불명의 중증 단백질-에너지 영양실조(E43)"
        Me.CheckF2D.UseVisualStyleBackColor = False
        Me.CheckG1E.AutoSize = True
        Me.CheckG1E.BackColor = System.Drawing.Color.Transparent
        Me.CheckG1E.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckG1E.Location = New System.Drawing.Point(274, 458)
        Me.CheckG1E.Name = "chkG1_e"
        Me.CheckG1E.Size = New System.Drawing.Size(178, 17)
        Me.CheckG1E.TabIndex = 49
        Me.CheckG1E.Text = "e. 수술3개월 이내 루 관리"
        Me.CheckG1E.UseVisualStyleBackColor = False
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label17.Location = New System.Drawing.Point(359, 129)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(114, 14)
        Me.Label17.TabIndex = 199
        Me.Label17.Text = "%   b-2. 검사일:"
        Me.LabelX79.AutoSize = True
        Me.LabelX79.BackColor = System.Drawing.Color.Transparent
        Me.LabelX79.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX79.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX79.ForeColor = System.Drawing.Color.Black
        Me.LabelX79.Location = New System.Drawing.Point(14, 501)
        Me.LabelX79.Name = "LabelX79"
        Me.LabelX79.Size = New System.Drawing.Size(51, 19)
        Me.LabelX79.TabIndex = 152
        Me.LabelX79.Text = "2. 통증"
        Me.CheckF1N.AutoSize = True
        Me.CheckF1N.BackColor = System.Drawing.Color.Transparent
        Me.CheckF1N.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckF1N.Location = New System.Drawing.Point(264, 187)
        Me.CheckF1N.Name = "chkF1_n"
        Me.CheckF1N.Size = New System.Drawing.Size(141, 17)
        Me.CheckF1N.TabIndex = 20
        Me.CheckF1N.Text = "n. 다발경화증(G35)"
        Me.CheckF1N.UseVisualStyleBackColor = False
        Me.LabelX80.AutoSize = True
        Me.LabelX80.BackColor = System.Drawing.Color.Transparent
        Me.LabelX80.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX80.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX80.ForeColor = System.Drawing.Color.Black
        Me.LabelX80.Location = New System.Drawing.Point(14, 631)
        Me.LabelX80.Name = "LabelX80"
        Me.LabelX80.Size = New System.Drawing.Size(78, 19)
        Me.LabelX80.TabIndex = 154
        Me.LabelX80.Text = "3. 낙상여부"
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label19.Location = New System.Drawing.Point(80, 129)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(230, 14)
        Me.Label19.TabIndex = 198
        Me.Label19.Text = "b. 실시한 경우 기재     b-1.HbA1c"
        Me.CheckF2E.AutoSize = True
        Me.CheckF2E.BackColor = System.Drawing.Color.Transparent
        Me.CheckF2E.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckF2E.Location = New System.Drawing.Point(348, 339)
        Me.CheckF2E.Name = "chkF2_e"
        Me.CheckF2E.Size = New System.Drawing.Size(318, 17)
        Me.CheckF2E.TabIndex = 39
        Me.CheckF2E.Text = "e. 중등도 및 경도의 단백질-에너지 영양실조(E44)"
        Me.CheckF2E.UseVisualStyleBackColor = False
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label18.Location = New System.Drawing.Point(471, 81)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 14)
        Me.Label18.TabIndex = 194
        Me.Label18.Text = "mg/dl"
        Me.CheckF1M.AutoSize = True
        Me.CheckF1M.BackColor = System.Drawing.Color.Transparent
        Me.CheckF1M.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckF1M.Location = New System.Drawing.Point(27, 187)
        Me.CheckF1M.Name = "chkF1_m"
        Me.CheckF1M.Size = New System.Drawing.Size(191, 17)
        Me.CheckF1M.TabIndex = 19
        Me.CheckF1M.Text = "m. 근육의 원발성 장애(G71)"
        Me.CheckF1M.UseVisualStyleBackColor = False
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label16.Location = New System.Drawing.Point(80, 81)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(213, 14)
        Me.Label16.TabIndex = 192
        Me.Label16.Text = "b. 실시한 경우 가장 최근 혈당치"
        Me.CheckF2F.AutoSize = True
        Me.CheckF2F.BackColor = System.Drawing.Color.Transparent
        Me.CheckF2F.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckF2F.Location = New System.Drawing.Point(27, 358)
        Me.CheckF2F.Name = "chkF2_f"
        Me.CheckF2F.Size = New System.Drawing.Size(309, 17)
        Me.CheckF2F.TabIndex = 40
        Me.CheckF2F.Text = "f. 단백질-에너지 영양실조로 인한 발육지연(E45)"
        Me.CheckF2F.UseVisualStyleBackColor = False
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label15.Location = New System.Drawing.Point(55, 58)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(210, 14)
        Me.Label15.TabIndex = 191
        Me.Label15.Text = "(1) a. 혈당검사 매일 실시 여부 "
        Me.CheckF1L.AutoSize = True
        Me.CheckF1L.BackColor = System.Drawing.Color.Transparent
        Me.CheckF1L.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckF1L.Location = New System.Drawing.Point(423, 168)
        Me.CheckF1L.Name = "chkF1_l"
        Me.CheckF1L.Size = New System.Drawing.Size(269, 17)
        Me.CheckF1L.TabIndex = 18
        Me.CheckF1L.Text = "l. 중증근무력증 및 기타 근신경 장애(G70)"
        Me.CheckF1L.UseVisualStyleBackColor = False
        Me.CheckF2G.AutoSize = True
        Me.CheckF2G.BackColor = System.Drawing.Color.Transparent
        Me.CheckF2G.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckF2G.Location = New System.Drawing.Point(348, 358)
        Me.CheckF2G.Name = "chkF2_g"
        Me.CheckF2G.Size = New System.Drawing.Size(284, 17)
        Me.CheckF2G.TabIndex = 41
        Me.CheckF2G.Text = "g. 상세불명의 단백질-에너지 영양실조(E46)"
        Me.CheckF2G.UseVisualStyleBackColor = False
        Me.chkF1_a.AutoSize = True
        Me.chkF1_a.BackColor = System.Drawing.Color.Transparent
        Me.chkF1_a.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkF1_a.Location = New System.Drawing.Point(27, 38)
        Me.chkF1_a.Name = "chkF1_a"
        Me.chkF1_a.Size = New System.Drawing.Size(370, 17)
        Me.chkF1_a.TabIndex = 1
        Me.chkF1_a.Text = "a. 당뇨(" & Global.Microsoft.VisualBasic.ChrW(9758) & " 당뇨에 `" & Global.Microsoft.VisualBasic.ChrW(8730) & "`표 한 경우만 아래 (1),(2) 문항에 응답)"
        Me.chkF1_a.UseVisualStyleBackColor = False
        Me.CheckF1K.AutoSize = True
        Me.CheckF1K.BackColor = System.Drawing.Color.Transparent
        Me.CheckF1K.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckF1K.Location = New System.Drawing.Point(264, 168)
        Me.CheckF1K.Name = "chkF1_k"
        Me.CheckF1K.Size = New System.Drawing.Size(92, 17)
        Me.CheckF1K.TabIndex = 17
        Me.CheckF1K.Text = "k. 척수손상"
        Me.CheckF1K.UseVisualStyleBackColor = False
        '
        'dtiF1a2b_2
        '
        Me.SectionF1DateInput2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SectionF1DateInput2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionF1DateInput2.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.SectionF1DateInput2.Enabled = False
        Me.SectionF1DateInput2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionF1DateInput2.ForeColor = System.Drawing.Color.Red
        Me.SectionF1DateInput2.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.SectionF1DateInput2.IsPopupCalendarOpen = False
        Me.SectionF1DateInput2.Location = New System.Drawing.Point(479, 124)
        Me.SectionF1DateInput2.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionF1DateInput2.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.SectionF1DateInput2.MonthCalendar.ClearButtonVisible = True
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionF1DateInput2.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.SectionF1DateInput2.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.SectionF1DateInput2.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.SectionF1DateInput2.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.SectionF1DateInput2.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionF1DateInput2.MonthCalendar.TodayButtonVisible = True
        Me.SectionF1DateInput2.Name = "dtiF1a2b_2"
        Me.SectionF1DateInput2.Size = New System.Drawing.Size(102, 22)
        Me.SectionF1DateInput2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SectionF1DateInput2.TabIndex = 7
        Me.CheckF2H.AutoSize = True
        Me.CheckF2H.BackColor = System.Drawing.Color.Transparent
        Me.CheckF2H.Checked = True
        Me.CheckF2H.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckF2H.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckF2H.Location = New System.Drawing.Point(27, 377)
        Me.CheckF2H.Name = "chkF2_h"
        Me.CheckF2H.Size = New System.Drawing.Size(124, 17)
        Me.CheckF2H.TabIndex = 42
        Me.CheckF2H.Text = "h. 해당사항 없음"
        Me.CheckF2H.UseVisualStyleBackColor = False
        Me.SectionF1CheckB.AutoSize = True
        Me.SectionF1CheckB.BackColor = System.Drawing.Color.Transparent
        Me.SectionF1CheckB.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionF1CheckB.Location = New System.Drawing.Point(27, 149)
        Me.SectionF1CheckB.Name = "chkF1_b"
        Me.SectionF1CheckB.Size = New System.Drawing.Size(81, 17)
        Me.SectionF1CheckB.TabIndex = 8
        Me.SectionF1CheckB.Text = "b. 고혈압"
        Me.SectionF1CheckB.UseVisualStyleBackColor = False
        Me.CheckF1J.AutoSize = True
        Me.CheckF1J.BackColor = System.Drawing.Color.Transparent
        Me.CheckF1J.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckF1J.Location = New System.Drawing.Point(135, 168)
        Me.CheckF1J.Name = "chkF1_j"
        Me.CheckF1J.Size = New System.Drawing.Size(123, 17)
        Me.CheckF1J.TabIndex = 16
        Me.CheckF1J.Text = "j. 파킨슨병(G20)"
        Me.CheckF1J.UseVisualStyleBackColor = False
        Me.SectionF1CheckC.AutoSize = True
        Me.SectionF1CheckC.BackColor = System.Drawing.Color.Transparent
        Me.SectionF1CheckC.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionF1CheckC.Location = New System.Drawing.Point(135, 149)
        Me.SectionF1CheckC.Name = "chkF1_c"
        Me.SectionF1CheckC.Size = New System.Drawing.Size(94, 17)
        Me.SectionF1CheckC.TabIndex = 9
        Me.SectionF1CheckC.Text = "c. 요로감염"
        Me.SectionF1CheckC.UseVisualStyleBackColor = False
        Me.CheckF1I.AutoSize = True
        Me.CheckF1I.BackColor = System.Drawing.Color.Transparent
        Me.CheckF1I.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckF1I.Location = New System.Drawing.Point(27, 168)
        Me.CheckF1I.Name = "chkF1_i"
        Me.CheckF1I.Size = New System.Drawing.Size(102, 17)
        Me.CheckF1I.TabIndex = 15
        Me.CheckF1I.Text = "i. 뇌혈관질환"
        Me.CheckF1I.UseVisualStyleBackColor = False
        Me.SectionF1CheckD.AutoSize = True
        Me.SectionF1CheckD.BackColor = System.Drawing.Color.Transparent
        Me.SectionF1CheckD.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionF1CheckD.Location = New System.Drawing.Point(264, 149)
        Me.SectionF1CheckD.Name = "chkF1_d"
        Me.SectionF1CheckD.Size = New System.Drawing.Size(120, 17)
        Me.SectionF1CheckD.TabIndex = 10
        Me.SectionF1CheckD.Text = "d. 말초혈관질환"
        Me.SectionF1CheckD.UseVisualStyleBackColor = False
        Me.SectionF1CheckE.AutoSize = True
        Me.SectionF1CheckE.BackColor = System.Drawing.Color.Transparent
        Me.SectionF1CheckE.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionF1CheckE.Location = New System.Drawing.Point(423, 149)
        Me.SectionF1CheckE.Name = "chkF1_e"
        Me.SectionF1CheckE.Size = New System.Drawing.Size(94, 17)
        Me.SectionF1CheckE.TabIndex = 11
        Me.SectionF1CheckE.Text = "e. 하지마비"
        Me.SectionF1CheckE.UseVisualStyleBackColor = False
        Me.SectionF1CheckG.AutoSize = True
        Me.SectionF1CheckG.BackColor = System.Drawing.Color.Transparent
        Me.SectionF1CheckG.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionF1CheckG.Location = New System.Drawing.Point(614, 149)
        Me.SectionF1CheckG.Name = "chkF1_g"
        Me.SectionF1CheckG.Size = New System.Drawing.Size(81, 17)
        Me.SectionF1CheckG.TabIndex = 13
        Me.SectionF1CheckG.Text = "g. 편마비"
        Me.SectionF1CheckG.UseVisualStyleBackColor = False
        Me.SectionF1CheckF.AutoSize = True
        Me.SectionF1CheckF.BackColor = System.Drawing.Color.Transparent
        Me.SectionF1CheckF.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionF1CheckF.Location = New System.Drawing.Point(523, 149)
        Me.SectionF1CheckF.Name = "chkF1_f"
        Me.SectionF1CheckF.Size = New System.Drawing.Size(89, 17)
        Me.SectionF1CheckF.TabIndex = 12
        Me.SectionF1CheckF.Text = "f. 사지마비"
        Me.SectionF1CheckF.UseVisualStyleBackColor = False
        '
        'tabiFG
        '
        Me.tabiFG.AttachedControl = Me.pnlMain_FG
        Me.tabiFG.Name = "tabiFG"
        Me.tabiFG.Text = "F.질병/G.건강"
        '
        'pnlMain_HI
        '
        Me.pnlMain_HI.AutoScroll = True
        Me.pnlMain_HI.Controls.Add(Me.btnH4)
        Me.pnlMain_HI.Controls.Add(Me.btnH22)
        Me.pnlMain_HI.Controls.Add(Me.Panel34)
        Me.pnlMain_HI.Controls.Add(Me.btnH3a)
        Me.pnlMain_HI.Controls.Add(Me.Label43)
        Me.pnlMain_HI.Controls.Add(Me.LabelX30)
        Me.pnlMain_HI.Controls.Add(Me.pnlI2a)
        Me.pnlMain_HI.Controls.Add(Me.Label50)
        Me.pnlMain_HI.Controls.Add(Me.Label42)
        Me.pnlMain_HI.Controls.Add(Me.LabelX97)
        Me.pnlMain_HI.Controls.Add(Me.LabelX106)
        Me.pnlMain_HI.Controls.Add(Me.LabelX29)
        Me.pnlMain_HI.Controls.Add(Me.sprI1)
        Me.pnlMain_HI.Controls.Add(Me.btnH23b)
        Me.pnlMain_HI.Controls.Add(Me.LabelX105)
        Me.pnlMain_HI.Controls.Add(Me.Label49)
        Me.pnlMain_HI.Controls.Add(Me.LabelX98)
        Me.pnlMain_HI.Controls.Add(Me.LabelX84)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_g)
        Me.pnlMain_HI.Controls.Add(Me.btnH21b)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_f)
        Me.pnlMain_HI.Controls.Add(Me.LabelX85)
        Me.pnlMain_HI.Controls.Add(Me.pnlI5e)
        Me.pnlMain_HI.Controls.Add(Me.txtH23b_1)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_e)
        Me.pnlMain_HI.Controls.Add(Me.H21bDateTimeInput)
        Me.pnlMain_HI.Controls.Add(Me.dtiI2b)
        Me.pnlMain_HI.Controls.Add(Me.txtH21b_1)
        Me.pnlMain_HI.Controls.Add(Me.pnlI5d)
        Me.pnlMain_HI.Controls.Add(Me.LabelX89)
        Me.pnlMain_HI.Controls.Add(Me.LabelX101)
        Me.pnlMain_HI.Controls.Add(Me.Group4bPanel)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_d)
        Me.pnlMain_HI.Controls.Add(Me.LabelX90)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_c)
        Me.pnlMain_HI.Controls.Add(Me.Label41)
        Me.pnlMain_HI.Controls.Add(Me.LabelX102)
        Me.pnlMain_HI.Controls.Add(Me.LabelX93)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_b)
        Me.pnlMain_HI.Controls.Add(Me.pnlH4a)
        Me.pnlMain_HI.Controls.Add(Me.chkI4_a)
        Me.pnlMain_HI.Controls.Add(Me.LabelX94)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_a)
        Me.pnlMain_HI.Controls.Add(Me.Label40)
        Me.pnlMain_HI.Controls.Add(Me.chkI4_b)
        Me.pnlMain_HI.Controls.Add(Me.pnlH1)
        Me.pnlMain_HI.Controls.Add(Me.LabelX104)
        Me.pnlMain_HI.Controls.Add(Me.pnlH3b)
        Me.pnlMain_HI.Controls.Add(Me.chkI4_e)
        Me.pnlMain_HI.Controls.Add(Me.Panel28)
        Me.pnlMain_HI.Controls.Add(Me.chkI4_d)
        Me.pnlMain_HI.Controls.Add(Me.Label39)
        Me.pnlMain_HI.Controls.Add(Me.chkI4_c)
        Me.pnlMain_HI.Controls.Add(Me.Label33)
        Me.pnlMain_HI.Controls.Add(Me.pnlH3a)
        Me.pnlMain_HI.Controls.Add(Me.Label34)
        Me.pnlMain_HI.Controls.Add(Me.Label38)
        Me.pnlMain_HI.Controls.Add(Me.pnlH22)
        Me.pnlMain_HI.Controls.Add(Me.H23bDateTimeInput)
        Me.pnlMain_HI.Controls.Add(Me.LabelX11)
        Me.pnlMain_HI.Controls.Add(Me.Label37)
        Me.pnlMain_HI.Controls.Add(Me.Label35)
        Me.pnlMain_HI.Controls.Add(Me.Panel30)
        Me.pnlMain_HI.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMain_HI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain_HI.Location = New System.Drawing.Point(0, 26)
        Me.pnlMain_HI.Name = "pnlMain_HI"
        Me.pnlMain_HI.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMain_HI.Size = New System.Drawing.Size(816, 725)
        Me.pnlMain_HI.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlMain_HI.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlMain_HI.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pnlMain_HI.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnlMain_HI.Style.GradientAngle = 90
        Me.pnlMain_HI.TabIndex = 17
        Me.pnlMain_HI.TabItem = Me.tabiHI
        '
        'btnH22
        '
        Me.btnH22.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnH22.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnH22.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnH22.Location = New System.Drawing.Point(453, 96)
        Me.btnH22.Name = "btnH22"
        Me.btnH22.Size = New System.Drawing.Size(25, 22)
        Me.btnH22.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnH22.Symbol = Global.Microsoft.VisualBasic.ChrW(61442)
        Me.btnH22.SymbolSize = 13.0!
        Me.btnH22.TabIndex = 253
        Me.btnH22.TabStop = False
        Me.btnH22.Tag = "Select"
        Me.btnH22.TextColor = System.Drawing.Color.White
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.White
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.optI3_2)
        Me.Panel34.Controls.Add(Me.optI3_0)
        Me.Panel34.Controls.Add(Me.optI3_1)
        Me.Panel34.Location = New System.Drawing.Point(404, 505)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(236, 22)
        Me.Panel34.TabIndex = 16
        '
        'optI3_2
        '
        Me.optI3_2.AutoSize = True
        Me.optI3_2.BackColor = System.Drawing.Color.Transparent
        Me.optI3_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optI3_2.Location = New System.Drawing.Point(137, 1)
        Me.optI3_2.Name = "optI3_2"
        Me.optI3_2.Size = New System.Drawing.Size(92, 17)
        Me.optI3_2.TabIndex = 5
        Me.optI3_2.Text = "2. 확인불가"
        Me.optI3_2.UseVisualStyleBackColor = False
        '
        'optI3_0
        '
        Me.optI3_0.AutoSize = True
        Me.optI3_0.BackColor = System.Drawing.Color.Transparent
        Me.optI3_0.Checked = True
        Me.optI3_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optI3_0.Location = New System.Drawing.Point(3, 1)
        Me.optI3_0.Name = "optI3_0"
        Me.optI3_0.Size = New System.Drawing.Size(66, 17)
        Me.optI3_0.TabIndex = 3
        Me.optI3_0.TabStop = True
        Me.optI3_0.Text = "0. 없음"
        Me.optI3_0.UseVisualStyleBackColor = False
        '
        'optI3_1
        '
        Me.optI3_1.AutoSize = True
        Me.optI3_1.BackColor = System.Drawing.Color.Transparent
        Me.optI3_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optI3_1.Location = New System.Drawing.Point(70, 1)
        Me.optI3_1.Name = "optI3_1"
        Me.optI3_1.Size = New System.Drawing.Size(66, 17)
        Me.optI3_1.TabIndex = 4
        Me.optI3_1.Text = "1. 있음"
        Me.optI3_1.UseVisualStyleBackColor = False
        '
        'btnH3a
        '
        Me.btnH3a.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnH3a.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnH3a.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnH3a.Location = New System.Drawing.Point(485, 170)
        Me.btnH3a.Name = "btnH3a"
        Me.btnH3a.Size = New System.Drawing.Size(47, 47)
        Me.btnH3a.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnH3a.Symbol = Global.Microsoft.VisualBasic.ChrW(61442)
        Me.btnH3a.SymbolSize = 13.0!
        Me.btnH3a.TabIndex = 252
        Me.btnH3a.TabStop = False
        Me.btnH3a.Tag = "Select"
        Me.btnH3a.TextColor = System.Drawing.Color.White
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label43.Location = New System.Drawing.Point(26, 481)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(200, 14)
        Me.Label43.TabIndex = 236
        Me.Label43.Text = "b. 발생한 경우 기재     발생일"
        '
        'LabelX30
        '
        Me.LabelX30.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX30.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX30.FontBold = True
        Me.LabelX30.ForeColor = System.Drawing.Color.Blue
        Me.LabelX30.Location = New System.Drawing.Point(1, 1)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(814, 16)
        Me.LabelX30.TabIndex = 191
        Me.LabelX30.Text = "  H. 영 양 상 태"
        '
        'pnlI2a
        '
        Me.pnlI2a.BackColor = System.Drawing.Color.White
        Me.pnlI2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlI2a.Controls.Add(Me.optI2a_1)
        Me.pnlI2a.Controls.Add(Me.optI2a_0)
        Me.pnlI2a.Location = New System.Drawing.Point(378, 452)
        Me.pnlI2a.Name = "pnlI2a"
        Me.pnlI2a.Size = New System.Drawing.Size(153, 22)
        Me.pnlI2a.TabIndex = 14
        '
        'optI2a_1
        '
        Me.optI2a_1.AutoSize = True
        Me.optI2a_1.BackColor = System.Drawing.Color.Transparent
        Me.optI2a_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optI2a_1.Location = New System.Drawing.Point(80, 1)
        Me.optI2a_1.Name = "optI2a_1"
        Me.optI2a_1.Size = New System.Drawing.Size(66, 17)
        Me.optI2a_1.TabIndex = 4
        Me.optI2a_1.Text = "1. 있음"
        Me.optI2a_1.UseVisualStyleBackColor = False
        '
        'optI2a_0
        '
        Me.optI2a_0.AutoSize = True
        Me.optI2a_0.BackColor = System.Drawing.Color.Transparent
        Me.optI2a_0.Checked = True
        Me.optI2a_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optI2a_0.Location = New System.Drawing.Point(3, 1)
        Me.optI2a_0.Name = "optI2a_0"
        Me.optI2a_0.Size = New System.Drawing.Size(66, 17)
        Me.optI2a_0.TabIndex = 3
        Me.optI2a_0.TabStop = True
        Me.optI2a_0.Text = "0. 없음"
        Me.optI2a_0.UseVisualStyleBackColor = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label50.Location = New System.Drawing.Point(126, 149)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(156, 14)
        Me.Label50.TabIndex = 251
        Me.Label50.Text = "b-1 키 (cm단위로기재)"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label42.Location = New System.Drawing.Point(25, 457)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(347, 14)
        Me.Label42.TabIndex = 234
        Me.Label42.Text = "a. 이전 평가 이후 새로운 욕창(압박성궤양) 발생 여부"
        '
        'LabelX97
        '
        Me.LabelX97.AutoSize = True
        Me.LabelX97.BackColor = System.Drawing.Color.Transparent
        Me.LabelX97.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX97.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX97.ForeColor = System.Drawing.Color.Black
        Me.LabelX97.Location = New System.Drawing.Point(15, 355)
        Me.LabelX97.Name = "LabelX97"
        Me.LabelX97.Size = New System.Drawing.Size(435, 19)
        Me.LabelX97.TabIndex = 159
        Me.LabelX97.Text = "1. 피부궤양(욕창 또는 울혈성 궤양 등)수 기재(없는 경우 '0'으로 기재)"
        '
        'LabelX106
        '
        Me.LabelX106.AutoSize = True
        Me.LabelX106.BackColor = System.Drawing.Color.Transparent
        Me.LabelX106.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX106.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX106.ForeColor = System.Drawing.Color.Blue
        Me.LabelX106.Location = New System.Drawing.Point(373, 664)
        Me.LabelX106.Name = "LabelX106"
        Me.LabelX106.Size = New System.Drawing.Size(100, 19)
        Me.LabelX106.TabIndex = 187
        Me.LabelX106.Text = "☞ 드레싱 부위"
        '
        'LabelX29
        '
        Me.LabelX29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX29.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX29.FontBold = True
        Me.LabelX29.ForeColor = System.Drawing.Color.Blue
        Me.LabelX29.Location = New System.Drawing.Point(1, 333)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(815, 16)
        Me.LabelX29.TabIndex = 138
        Me.LabelX29.Text = "  I.  피 부 상 태"
        '
        'sprI1
        '
        Me.sprI1.AccessibleDescription = "FpSpread6, Sheet1, Row 0, Column 0, 욕창(압박성 궤양)"
        Me.sprI1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprI1.EditModePermanent = True
        Me.sprI1.EditModeReplace = True
        Me.sprI1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprI1.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprI1.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprI1.HorizontalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.sprI1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprI1.Location = New System.Drawing.Point(28, 374)
        Me.sprI1.Name = "sprI1"
        Me.sprI1.RetainSelectionBlock = False
        Me.sprI1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprI1_Sheet1})
        Me.sprI1.Size = New System.Drawing.Size(588, 56)
        Me.sprI1.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprI1.TabIndex = 13
        Me.sprI1.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprI1.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprI1.VerticalScrollBar.Renderer = FlatScrollBarRenderer3
        Me.sprI1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'sprI1_Sheet1
        '
        Me.sprI1_Sheet1.Reset()
        Me.sprI1_Sheet1.SheetName = "Sheet1"
        Me.sprI1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprI1_Sheet1.ColumnCount = 5
        Me.sprI1_Sheet1.RowCount = 2
        Me.sprI1_Sheet1.RowHeader.ColumnCount = 0
        Me.sprI1_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprI1_Sheet1.Cells.Get(0, 0).Value = "욕창(압박성 궤양)"
        Me.sprI1_Sheet1.Cells.Get(0, 2).Value = False
        Me.sprI1_Sheet1.Cells.Get(1, 0).Value = "울혈성 또는 허혈성 궤양 등"
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "항목"
        Me.sprI1_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "1단계"
        Me.sprI1_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "2단계"
        Me.sprI1_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "3단계"
        Me.sprI1_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "4단계"
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.ColumnHeader.Rows.Get(0).Height = 17.0!
        Me.sprI1_Sheet1.Columns.Get(0).Label = "항목"
        Me.sprI1_Sheet1.Columns.Get(0).Locked = True
        Me.sprI1_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(0).Width = 189.0!
        TextCellType5.CharacterSet = FarPoint.Win.Spread.CellType.CharacterSet.AllIME
        TextCellType5.MaxLength = 2
        Me.sprI1_Sheet1.Columns.Get(1).CellType = TextCellType5
        Me.sprI1_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(1).Label = "1단계"
        Me.sprI1_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(1).Width = 99.0!
        TextCellType6.CharacterSet = FarPoint.Win.Spread.CellType.CharacterSet.AllIME
        TextCellType6.MaxLength = 2
        Me.sprI1_Sheet1.Columns.Get(2).CellType = TextCellType6
        Me.sprI1_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(2).Label = "2단계"
        Me.sprI1_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(2).Width = 99.0!
        TextCellType7.CharacterSet = FarPoint.Win.Spread.CellType.CharacterSet.AllIME
        TextCellType7.MaxLength = 2
        Me.sprI1_Sheet1.Columns.Get(3).CellType = TextCellType7
        Me.sprI1_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(3).Label = "3단계"
        Me.sprI1_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(3).Width = 99.0!
        TextCellType8.CharacterSet = FarPoint.Win.Spread.CellType.CharacterSet.AllIME
        TextCellType8.MaxLength = 2
        Me.sprI1_Sheet1.Columns.Get(4).CellType = TextCellType8
        Me.sprI1_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(4).Label = "4단계"
        Me.sprI1_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(4).Width = 99.0!
        Me.sprI1_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.DefaultStyle.Locked = False
        Me.sprI1_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprI1_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprI1_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprI1_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprI1_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprI1_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.Rows.Default.Height = 16.0!
        Me.sprI1_Sheet1.Rows.Get(0).Height = 18.0!
        Me.sprI1_Sheet1.Rows.Get(1).Height = 18.0!
        Me.sprI1_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.SheetCornerStyle.Locked = False
        Me.sprI1_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprI1_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'btnH23b
        '
        Me.btnH23b.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnH23b.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnH23b.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnH23b.Location = New System.Drawing.Point(569, 145)
        Me.btnH23b.Name = "btnH23b"
        Me.btnH23b.Size = New System.Drawing.Size(25, 22)
        Me.btnH23b.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnH23b.Symbol = Global.Microsoft.VisualBasic.ChrW(61442)
        Me.btnH23b.SymbolSize = 13.0!
        Me.btnH23b.TabIndex = 250
        Me.btnH23b.TabStop = False
        Me.btnH23b.Tag = "Select"
        Me.btnH23b.TextColor = System.Drawing.Color.White
        '
        'LabelX105
        '
        Me.LabelX105.AutoSize = True
        Me.LabelX105.BackColor = System.Drawing.Color.Transparent
        Me.LabelX105.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX105.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX105.ForeColor = System.Drawing.Color.Blue
        Me.LabelX105.Location = New System.Drawing.Point(373, 643)
        Me.LabelX105.Name = "LabelX105"
        Me.LabelX105.Size = New System.Drawing.Size(100, 19)
        Me.LabelX105.TabIndex = 186
        Me.LabelX105.Text = "☞ 드레싱 부위"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label49.Location = New System.Drawing.Point(126, 74)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(172, 14)
        Me.Label49.TabIndex = 249
        Me.Label49.Text = "b. 측정한 경우 기재  b-1."
        '
        'LabelX98
        '
        Me.LabelX98.AutoSize = True
        Me.LabelX98.BackColor = System.Drawing.Color.Transparent
        Me.LabelX98.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX98.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX98.ForeColor = System.Drawing.Color.Black
        Me.LabelX98.Location = New System.Drawing.Point(15, 437)
        Me.LabelX98.Name = "LabelX98"
        Me.LabelX98.Size = New System.Drawing.Size(210, 19)
        Me.LabelX98.TabIndex = 161
        Me.LabelX98.Text = "2. 새로 발생한 욕창(압박성 궤양)"
        '
        'LabelX84
        '
        Me.LabelX84.AutoSize = True
        Me.LabelX84.BackColor = System.Drawing.Color.Transparent
        Me.LabelX84.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX84.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX84.ForeColor = System.Drawing.Color.Black
        Me.LabelX84.Location = New System.Drawing.Point(15, 23)
        Me.LabelX84.Name = "LabelX84"
        Me.LabelX84.Size = New System.Drawing.Size(248, 19)
        Me.LabelX84.TabIndex = 189
        Me.LabelX84.Text = "1. 물이나 음식을 삼키기가 어렵습니까?"
        '
        'chkI5_g
        '
        Me.chkI5_g.AutoSize = True
        Me.chkI5_g.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_g.Checked = True
        Me.chkI5_g.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkI5_g.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_g.Location = New System.Drawing.Point(231, 685)
        Me.chkI5_g.Name = "chkI5_g"
        Me.chkI5_g.Size = New System.Drawing.Size(124, 17)
        Me.chkI5_g.TabIndex = 30
        Me.chkI5_g.Text = "g. 해당사항 없음"
        Me.chkI5_g.UseVisualStyleBackColor = False
        '
        'btnH21b
        '
        Me.btnH21b.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnH21b.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnH21b.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnH21b.Location = New System.Drawing.Point(569, 70)
        Me.btnH21b.Name = "btnH21b"
        Me.btnH21b.Size = New System.Drawing.Size(25, 22)
        Me.btnH21b.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnH21b.Symbol = Global.Microsoft.VisualBasic.ChrW(61442)
        Me.btnH21b.SymbolSize = 13.0!
        Me.btnH21b.TabIndex = 248
        Me.btnH21b.TabStop = False
        Me.btnH21b.Tag = "Select"
        Me.btnH21b.TextColor = System.Drawing.Color.White
        '
        'chkI5_f
        '
        Me.chkI5_f.AutoSize = True
        Me.chkI5_f.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_f.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_f.Location = New System.Drawing.Point(37, 685)
        Me.chkI5_f.Name = "chkI5_f"
        Me.chkI5_f.Size = New System.Drawing.Size(119, 17)
        Me.chkI5_f.TabIndex = 29
    End Sub

End Class
End Namespace
