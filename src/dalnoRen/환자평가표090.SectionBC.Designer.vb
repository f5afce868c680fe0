Namespace dalnoRen
Partial Class 환자평가표090
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim CheckBoxCellType13 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType14 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType15 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType16 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim FlatScrollBarRenderer7 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer8 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Me.pnlMain_BC.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pnlMain_BC.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnlMain_BC.Style.GradientAngle = 90
        Me.pnlMain_BC.TabIndex = 5
        Me.pnlMain_BC.TabItem = Me.tabiBC
        Me.pnlC3.BackColor = System.Drawing.Color.White
        Me.pnlC3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlC3.Controls.Add(Me.optC3_3)
        Me.pnlC3.Controls.Add(Me.optC3_0)
        Me.pnlC3.Controls.Add(Me.optC3_2)
        Me.pnlC3.Controls.Add(Me.optC3_1)
        Me.pnlC3.Location = New System.Drawing.Point(27, 216)
        Me.pnlC3.Name = "pnlC3"
        Me.pnlC3.Size = New System.Drawing.Size(660, 24)
        Me.pnlC3.TabIndex = 5
        '
        'optC3_3
        '
        Me.optC3_3.AutoSize = True
        Me.optC3_3.BackColor = System.Drawing.Color.Transparent
        Me.optC3_3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC3_3.Location = New System.Drawing.Point(388, 2)
        Me.optC3_3.Name = "optC3_3"
        Me.optC3_3.Size = New System.Drawing.Size(213, 18)
        Me.optC3_3.TabIndex = 6
        Me.optC3_3.Text = "3. 거의/전혀 이해시키지 못함"
        Me.optC3_3.UseVisualStyleBackColor = False
        '
        'optC3_0
        '
        Me.optC3_0.AutoSize = True
        Me.optC3_0.BackColor = System.Drawing.Color.Transparent
        Me.optC3_0.Checked = True
        Me.optC3_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC3_0.Location = New System.Drawing.Point(3, 2)
        Me.optC3_0.Name = "optC3_0"
        Me.optC3_0.Size = New System.Drawing.Size(99, 18)
        Me.optC3_0.TabIndex = 3
        Me.optC3_0.TabStop = True
        Me.optC3_0.Text = "0. 이해시킴"
        Me.optC3_0.UseVisualStyleBackColor = False
        '
        'optC3_2
        '
        Me.optC3_2.AutoSize = True
        Me.optC3_2.BackColor = System.Drawing.Color.Transparent
        Me.optC3_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC3_2.Location = New System.Drawing.Point(250, 2)
        Me.optC3_2.Name = "optC3_2"
        Me.optC3_2.Size = New System.Drawing.Size(132, 18)
        Me.optC3_2.TabIndex = 5
        Me.optC3_2.Text = "2. 가끔 이해시킴"
        Me.optC3_2.UseVisualStyleBackColor = False
        '
        'optC3_1
        '
        Me.optC3_1.AutoSize = True
        Me.optC3_1.BackColor = System.Drawing.Color.Transparent
        Me.optC3_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC3_1.Location = New System.Drawing.Point(103, 2)
        Me.optC3_1.Name = "optC3_1"
        Me.optC3_1.Size = New System.Drawing.Size(146, 18)
        Me.optC3_1.TabIndex = 4
        Me.optC3_1.Text = "1. 대부분 이해시킴"
        Me.optC3_1.UseVisualStyleBackColor = False
        '
        'pnlC2
        '
        Me.pnlC2.BackColor = System.Drawing.Color.White
        Me.pnlC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlC2.Controls.Add(Me.optC2_3)
        Me.pnlC2.Controls.Add(Me.optC2_0)
        Me.pnlC2.Controls.Add(Me.optC2_2)
        Me.pnlC2.Controls.Add(Me.optC2_1)
        Me.pnlC2.Location = New System.Drawing.Point(27, 151)
        Me.pnlC2.Name = "pnlC2"
        Me.pnlC2.Size = New System.Drawing.Size(660, 45)
        Me.pnlC2.TabIndex = 4
        '
        'optC2_3
        '
        Me.optC2_3.AutoSize = True
        Me.optC2_3.BackColor = System.Drawing.Color.Transparent
        Me.optC2_3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC2_3.Location = New System.Drawing.Point(324, 23)
        Me.optC2_3.Name = "optC2_3"
        Me.optC2_3.Size = New System.Drawing.Size(207, 18)
        Me.optC2_3.TabIndex = 6
        Me.optC2_3.Text = "3. 인식기술이 심하게 손상됨"
        Me.optC2_3.UseVisualStyleBackColor = False
        '
        'optC2_0
        '
        Me.optC2_0.AutoSize = True
        Me.optC2_0.BackColor = System.Drawing.Color.Transparent
        Me.optC2_0.Checked = True
        Me.optC2_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC2_0.Location = New System.Drawing.Point(3, 2)
        Me.optC2_0.Name = "optC2_0"
        Me.optC2_0.Size = New System.Drawing.Size(320, 18)
        Me.optC2_0.TabIndex = 3
        Me.optC2_0.TabStop = True
        Me.optC2_0.Text = "0. 스스로 일관성 있고 합리적인 의사결정을 함"
        Me.optC2_0.UseVisualStyleBackColor = False
        '
        'optC2_2
        '
        Me.optC2_2.AutoSize = True
        Me.optC2_2.BackColor = System.Drawing.Color.Transparent
        Me.optC2_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC2_2.Location = New System.Drawing.Point(3, 23)
        Me.optC2_2.Name = "optC2_2"
        Me.optC2_2.Size = New System.Drawing.Size(193, 18)
        Me.optC2_2.TabIndex = 5
        Me.optC2_2.Text = "2. 인식기술이 다소 손상됨"
        Me.optC2_2.UseVisualStyleBackColor = False
        '
        'optC2_1
        '
        Me.optC2_1.AutoSize = True
        Me.optC2_1.BackColor = System.Drawing.Color.Transparent
        Me.optC2_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC2_1.Location = New System.Drawing.Point(324, 2)
        Me.optC2_1.Name = "optC2_1"
        Me.optC2_1.Size = New System.Drawing.Size(315, 18)
        Me.optC2_1.TabIndex = 4
        Me.optC2_1.Text = "1. 새로운 상황에서만 의사결정의 어려움 있음"
        Me.optC2_1.UseVisualStyleBackColor = False
        '
        'btnC5
        '
        Me.btnC5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnC5.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnC5.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnC5.Location = New System.Drawing.Point(283, 267)
        Me.btnC5.Name = "btnC5"
        Me.btnC5.Size = New System.Drawing.Size(25, 23)
        Me.btnC5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnC5.Symbol = ChrW(&HF002)
        Me.btnC5.SymbolSize = 13.0!
        Me.btnC5.TabIndex = 243
        Me.btnC5.TabStop = False
        Me.btnC5.Tag = "Select"
        Me.btnC5.TextColor = System.Drawing.Color.White
        '
        'LabelX23
        '
        Me.LabelX23.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX23.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX23.FontBold = True
        Me.LabelX23.ForeColor = System.Drawing.Color.Blue
        Me.LabelX23.Location = New System.Drawing.Point(1, 1)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(814, 16)
        Me.LabelX23.TabIndex = 165
        Me.LabelX23.Text = "  B. 의 식 상 태"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label20.Location = New System.Drawing.Point(28, 694)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(180, 14)
        Me.Label20.TabIndex = 242
        Me.Label20.Text = "d. 검사를 실시한 경우 기재"
        '
        'pnlB2
        '
        Me.pnlB2.BackColor = System.Drawing.Color.White
        Me.pnlB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlB2.Controls.Add(Me.optB2_2)
        Me.pnlB2.Controls.Add(Me.optB2_0)
        Me.pnlB2.Controls.Add(Me.optB2_1)
        Me.pnlB2.Location = New System.Drawing.Point(71, 42)
        Me.pnlB2.Name = "pnlB2"
        Me.pnlB2.Size = New System.Drawing.Size(616, 46)
        Me.pnlB2.TabIndex = 2
        '
        'optB2_2
        '
        Me.optB2_2.AutoSize = True
        Me.optB2_2.BackColor = System.Drawing.Color.Transparent
        Me.optB2_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optB2_2.Location = New System.Drawing.Point(3, 24)
        Me.optB2_2.Name = "optB2_2"
        Me.optB2_2.Size = New System.Drawing.Size(460, 18)
        Me.optB2_2.TabIndex = 5
        Me.optB2_2.Text = "2. 섬망 증상이 있으나, 지난 7일 이내에 발생하였거나 악화되고 있음"
        Me.optB2_2.UseVisualStyleBackColor = False
        '
        'optB2_0
        '
        Me.optB2_0.AutoSize = True
        Me.optB2_0.BackColor = System.Drawing.Color.Transparent
        Me.optB2_0.Checked = True
        Me.optB2_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optB2_0.Location = New System.Drawing.Point(3, 2)
        Me.optB2_0.Name = "optB2_0"
        Me.optB2_0.Size = New System.Drawing.Size(245, 18)
        Me.optB2_0.TabIndex = 3
        Me.optB2_0.TabStop = True
        Me.optB2_0.Text = "0. 섬망 증상이 전혀 나타나지 않음"
        Me.optB2_0.UseVisualStyleBackColor = False
        '
        'optB2_1
        '
        Me.optB2_1.AutoSize = True
        Me.optB2_1.BackColor = System.Drawing.Color.Transparent
        Me.optB2_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optB2_1.Location = New System.Drawing.Point(251, 2)
        Me.optB2_1.Name = "optB2_1"
        Me.optB2_1.Size = New System.Drawing.Size(324, 18)
        Me.optB2_1.TabIndex = 4
        Me.optB2_1.Text = "1. 섬망 증상이 있으나, 지난 7일 이전에 발생함"
        Me.optB2_1.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label13.Location = New System.Drawing.Point(28, 648)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(180, 14)
        Me.Label13.TabIndex = 241
        Me.Label13.Text = "b. 검사를 실시한 경우 기재"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(28, 591)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(180, 14)
        Me.Label9.TabIndex = 240
        Me.Label9.Text = "b. 검사를 실시한 경우 기재"
        '
        'pnlB1
        '
        Me.pnlB1.BackColor = System.Drawing.Color.White
        Me.pnlB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlB1.Controls.Add(Me.optB1_1)
        Me.pnlB1.Controls.Add(Me.optB1_0)
        Me.pnlB1.Location = New System.Drawing.Point(71, 18)
        Me.pnlB1.Name = "pnlB1"
        Me.pnlB1.Size = New System.Drawing.Size(153, 22)
        Me.pnlB1.TabIndex = 1
        '
        'optB1_1
        '
        Me.optB1_1.AutoSize = True
        Me.optB1_1.BackColor = System.Drawing.Color.Transparent
        Me.optB1_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optB1_1.Location = New System.Drawing.Point(92, 1)
        Me.optB1_1.Name = "optB1_1"
        Me.optB1_1.Size = New System.Drawing.Size(57, 18)
        Me.optB1_1.TabIndex = 4
        Me.optB1_1.Text = "1. 예"
        Me.optB1_1.UseVisualStyleBackColor = False
        '
        'optB1_0
        '
        Me.optB1_0.AutoSize = True
        Me.optB1_0.BackColor = System.Drawing.Color.Transparent
        Me.optB1_0.Checked = True
        Me.optB1_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optB1_0.Location = New System.Drawing.Point(3, 1)
        Me.optB1_0.Name = "optB1_0"
        Me.optB1_0.Size = New System.Drawing.Size(85, 18)
        Me.optB1_0.TabIndex = 3
        Me.optB1_0.TabStop = True
        Me.optB1_0.Text = "0. 아니오"
        Me.optB1_0.UseVisualStyleBackColor = False
        '
        'btnC7d
        '
        Me.btnC7d.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnC7d.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnC7d.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnC7d.Location = New System.Drawing.Point(215, 690)
        Me.btnC7d.Name = "btnC7d"
        Me.btnC7d.Size = New System.Drawing.Size(25, 23)
        Me.btnC7d.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnC7d.Symbol = ChrW(&HF002)
        Me.btnC7d.SymbolSize = 13.0!
        Me.btnC7d.TabIndex = 239
        Me.btnC7d.TabStop = False
        Me.btnC7d.Tag = "Select"
        Me.btnC7d.TextColor = System.Drawing.Color.White
        '
        'LabelX44
        '
        Me.LabelX44.AutoSize = True
        Me.LabelX44.BackColor = System.Drawing.Color.Transparent
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX44.ForeColor = System.Drawing.Color.Black
        Me.LabelX44.Location = New System.Drawing.Point(14, 21)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(51, 19)
        Me.LabelX44.TabIndex = 102
        Me.LabelX44.Text = "1. 혼수"
        '
        'btnC7b
        '
        Me.btnC7b.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnC7b.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnC7b.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnC7b.Location = New System.Drawing.Point(215, 644)
        Me.btnC7b.Name = "btnC7b"
        Me.btnC7b.Size = New System.Drawing.Size(25, 23)
        Me.btnC7b.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnC7b.Symbol = ChrW(&HF002)
        Me.btnC7b.SymbolSize = 13.0!
        Me.btnC7b.TabIndex = 238
        Me.btnC7b.TabStop = False
        Me.btnC7b.Tag = "Select"
        Me.btnC7b.TextColor = System.Drawing.Color.White
        '
        'LabelX46
        '
        Me.LabelX46.AutoSize = True
        Me.LabelX46.BackColor = System.Drawing.Color.Transparent
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX46.ForeColor = System.Drawing.Color.Blue
        Me.LabelX46.Location = New System.Drawing.Point(233, 21)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(351, 19)
        Me.LabelX46.TabIndex = 105
        Me.LabelX46.Text = "(☞ `예`라고 답한경우 `d. 신체적 기능 영역`으로 넘어감)"
        '
        'btnC6b
        '
        Me.btnC6b.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnC6b.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnC6b.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnC6b.Location = New System.Drawing.Point(215, 587)
        Me.btnC6b.Name = "btnC6b"
        Me.btnC6b.Size = New System.Drawing.Size(25, 23)
        Me.btnC6b.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnC6b.Symbol = ChrW(&HF002)
        Me.btnC6b.SymbolSize = 13.0!
        Me.btnC6b.TabIndex = 237
        Me.btnC6b.TabStop = False
        Me.btnC6b.Tag = "Select"
        Me.btnC6b.TextColor = System.Drawing.Color.White
        '
        'LabelX45
        '
        Me.LabelX45.AutoSize = True
        Me.LabelX45.BackColor = System.Drawing.Color.Transparent
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX45.ForeColor = System.Drawing.Color.Black
        Me.LabelX45.Location = New System.Drawing.Point(14, 46)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(51, 19)
        Me.LabelX45.TabIndex = 103
        Me.LabelX45.Text = "2. 섬망"
        '
        'lnkC7b
        '
        Me.lnkC7b.AutoSize = True
        Me.lnkC7b.BackColor = System.Drawing.Color.Gold
        Me.lnkC7b.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.lnkC7b.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkC7b.Location = New System.Drawing.Point(28, 648)
        Me.lnkC7b.Name = "lnkC7b"
        Me.lnkC7b.Size = New System.Drawing.Size(180, 14)
        Me.lnkC7b.TabIndex = 0
        Me.lnkC7b.TabStop = True
        Me.lnkC7b.Text = "b. 검사를 실시한 경우 기재"
        '
        'LabelX24
        '
        Me.LabelX24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX24.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX24.FontBold = True
        Me.LabelX24.ForeColor = System.Drawing.Color.Blue
        Me.LabelX24.Location = New System.Drawing.Point(1, 91)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(814, 16)
        Me.LabelX24.TabIndex = 183
        Me.LabelX24.Text = "  C. 인 지 기 능"
        '
        'txtC7d_1
        '
        Me.txtC7d_1.Border.Class = "TextBoxBorder"
        Me.txtC7d_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtC7d_1.Enabled = False
        Me.txtC7d_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtC7d_1.ForeColor = System.Drawing.Color.Red
        Me.txtC7d_1.Location = New System.Drawing.Point(342, 691)
        Me.txtC7d_1.MaxLength = 3
        Me.txtC7d_1.Name = "txtC7d_1"
        Me.txtC7d_1.PreventEnterBeep = True
        Me.txtC7d_1.Size = New System.Drawing.Size(35, 22)
        Me.txtC7d_1.TabIndex = 15
        Me.txtC7d_1.Tag = ""
        Me.txtC7d_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtC7d_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'LabelX47
        '
        Me.LabelX47.AutoSize = True
        Me.LabelX47.BackColor = System.Drawing.Color.Transparent
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX47.ForeColor = System.Drawing.Color.Black
        Me.LabelX47.Location = New System.Drawing.Point(14, 113)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(91, 19)
        Me.LabelX47.TabIndex = 174
        Me.LabelX47.Text = "1. 단기기억력"
        '
        'txtC7b_1
        '
        Me.txtC7b_1.Border.Class = "TextBoxBorder"
        Me.txtC7b_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtC7b_1.Enabled = False
        Me.txtC7b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtC7b_1.ForeColor = System.Drawing.Color.Red
        Me.txtC7b_1.Location = New System.Drawing.Point(342, 644)
        Me.txtC7b_1.MaxLength = 3
        Me.txtC7b_1.Name = "txtC7b_1"
        Me.txtC7b_1.PreventEnterBeep = True
        Me.txtC7b_1.Size = New System.Drawing.Size(35, 22)
        Me.txtC7b_1.TabIndex = 12
        Me.txtC7b_1.Tag = ""
        Me.txtC7b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtC7b_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'LabelX48
        '
        Me.LabelX48.AutoSize = True
        Me.LabelX48.BackColor = System.Drawing.Color.Transparent
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX48.ForeColor = System.Drawing.Color.Black
        Me.LabelX48.Location = New System.Drawing.Point(14, 136)
        Me.LabelX48.Name = "LabelX48"
        Me.LabelX48.Size = New System.Drawing.Size(340, 19)
        Me.LabelX48.TabIndex = 175
        Me.LabelX48.Text = "2. 일상 생활사에 관해 의사결정을 할 수 있는 인식기술"
        '
        'txtC6b_1
        '
        Me.txtC6b_1.Border.Class = "TextBoxBorder"
        Me.txtC6b_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtC6b_1.Enabled = False
        Me.txtC6b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtC6b_1.ForeColor = System.Drawing.Color.Red
        Me.txtC6b_1.Location = New System.Drawing.Point(342, 588)
        Me.txtC6b_1.MaxLength = 3
        Me.txtC6b_1.Name = "txtC6b_1"
        Me.txtC6b_1.PreventEnterBeep = True
        Me.txtC6b_1.Size = New System.Drawing.Size(35, 22)
        Me.txtC6b_1.TabIndex = 9
        Me.txtC6b_1.Tag = ""
        Me.txtC6b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtC6b_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'LabelX49
        '
        Me.LabelX49.AutoSize = True
        Me.LabelX49.BackColor = System.Drawing.Color.Transparent
        Me.LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX49.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX49.ForeColor = System.Drawing.Color.Black
        Me.LabelX49.Location = New System.Drawing.Point(14, 199)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(123, 19)
        Me.LabelX49.TabIndex = 176
        Me.LabelX49.Text = "3. 이해시키는 능력"
        '
        'dtiC7d_2
        '
        '
        '
        '
        Me.dtiC7d_2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiC7d_2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC7d_2.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiC7d_2.Enabled = False
        Me.dtiC7d_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtiC7d_2.ForeColor = System.Drawing.Color.Red
        Me.dtiC7d_2.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Far
        Me.dtiC7d_2.IsPopupCalendarOpen = False
        Me.dtiC7d_2.Location = New System.Drawing.Point(466, 691)
        '
        '
        '
        Me.dtiC7d_2.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC7d_2.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiC7d_2.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiC7d_2.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.dtiC7d_2.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiC7d_2.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.dtiC7d_2.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiC7d_2.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiC7d_2.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiC7d_2.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC7d_2.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiC7d_2.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiC7d_2.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiC7d_2.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiC7d_2.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC7d_2.MonthCalendar.TodayButtonVisible = True
        Me.dtiC7d_2.Name = "dtiC7d_2"
        Me.dtiC7d_2.Size = New System.Drawing.Size(105, 22)
        Me.dtiC7d_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiC7d_2.TabIndex = 16
        '
        'LabelX50
        '
        Me.LabelX50.AutoSize = True
        Me.LabelX50.BackColor = System.Drawing.Color.Transparent
        Me.LabelX50.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX50.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX50.ForeColor = System.Drawing.Color.Black
        Me.LabelX50.Location = New System.Drawing.Point(14, 246)
        Me.LabelX50.Name = "LabelX50"
        Me.LabelX50.Size = New System.Drawing.Size(191, 19)
        Me.LabelX50.TabIndex = 177
        Me.LabelX50.Text = "4. 말로 의사표현을 할 수 있음"
        '
        'dtiC7b_2
        '
        '
        '
        '
        Me.dtiC7b_2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiC7b_2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC7b_2.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiC7b_2.Enabled = False
        Me.dtiC7b_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtiC7b_2.ForeColor = System.Drawing.Color.Red
        Me.dtiC7b_2.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Far
        Me.dtiC7b_2.IsPopupCalendarOpen = False
        Me.dtiC7b_2.Location = New System.Drawing.Point(466, 645)
        '
        '
        '
        Me.dtiC7b_2.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC7b_2.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiC7b_2.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiC7b_2.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.dtiC7b_2.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiC7b_2.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.dtiC7b_2.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiC7b_2.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiC7b_2.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiC7b_2.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC7b_2.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiC7b_2.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiC7b_2.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiC7b_2.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiC7b_2.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC7b_2.MonthCalendar.TodayButtonVisible = True
        Me.dtiC7b_2.Name = "dtiC7b_2"
        Me.dtiC7b_2.Size = New System.Drawing.Size(105, 22)
        Me.dtiC7b_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiC7b_2.TabIndex = 13
        '
        'LabelX51
        '
        Me.LabelX51.AutoSize = True
        Me.LabelX51.BackColor = System.Drawing.Color.Transparent
        Me.LabelX51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX51.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX51.ForeColor = System.Drawing.Color.Black
        Me.LabelX51.Location = New System.Drawing.Point(14, 271)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(263, 19)
        Me.LabelX51.TabIndex = 178
        Me.LabelX51.Text = "5. 행동심리증상의 빈도(해당칸에 `√`표시)"
        '
        'dtiC6b_2
        '
        '
        '
        '
        Me.dtiC6b_2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiC6b_2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC6b_2.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiC6b_2.Enabled = False
        Me.dtiC6b_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtiC6b_2.ForeColor = System.Drawing.Color.Red
        Me.dtiC6b_2.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Far
        Me.dtiC6b_2.IsPopupCalendarOpen = False
        Me.dtiC6b_2.Location = New System.Drawing.Point(466, 588)
        '
        '
        '
        Me.dtiC6b_2.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC6b_2.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiC6b_2.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiC6b_2.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.dtiC6b_2.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiC6b_2.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.dtiC6b_2.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiC6b_2.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiC6b_2.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiC6b_2.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC6b_2.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiC6b_2.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiC6b_2.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiC6b_2.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiC6b_2.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC6b_2.MonthCalendar.TodayButtonVisible = True
        Me.dtiC6b_2.Name = "dtiC6b_2"
        Me.dtiC6b_2.Size = New System.Drawing.Size(105, 22)
        Me.dtiC6b_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiC6b_2.TabIndex = 10
        '
        'sprC5
        '
        Me.sprC5.AccessibleDescription = "sprC5, Sheet1, Row 0, Column 0, a. 망상"
        Me.sprC5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprC5.EditModePermanent = True
        Me.sprC5.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.sprC5.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprC5.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprC5.HorizontalScrollBar.Renderer = FlatScrollBarRenderer7
        Me.sprC5.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprC5.Location = New System.Drawing.Point(27, 291)
        Me.sprC5.Name = "sprC5"
        Me.sprC5.RetainSelectionBlock = False
        Me.sprC5.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprC5_Sheet1})
        Me.sprC5.Size = New System.Drawing.Size(578, 257)
        Me.sprC5.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprC5.TabIndex = 7
        Me.sprC5.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprC5.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprC5.VerticalScrollBar.Renderer = FlatScrollBarRenderer8
        Me.sprC5.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprC5_Sheet1
        '
        Me.sprC5_Sheet1.Reset()
        Me.sprC5_Sheet1.SheetName = "Sheet1"
        Me.sprC5_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprC5_Sheet1.ColumnCount = 5
        Me.sprC5_Sheet1.RowCount = 14
        Me.sprC5_Sheet1.RowHeader.ColumnCount = 0
        Me.sprC5_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.[Default]
        Me.sprC5_Sheet1.Cells.Get(0, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.Color.Red
        Me.sprC5_Sheet1.Cells.Get(0, 0).Tag = "망상"
        Me.sprC5_Sheet1.Cells.Get(0, 0).Value = "a. 망상"
        Me.sprC5_Sheet1.Cells.Get(0, 2).Value = False
        Me.sprC5_Sheet1.Cells.Get(1, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(1, 0).ForeColor = System.Drawing.Color.Red
        Me.sprC5_Sheet1.Cells.Get(1, 0).Tag = "환각"
        Me.sprC5_Sheet1.Cells.Get(1, 0).Value = "b. 환각"
        Me.sprC5_Sheet1.Cells.Get(2, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(2, 0).ForeColor = System.Drawing.Color.Red
        Me.sprC5_Sheet1.Cells.Get(2, 0).Tag = "초조or공격성"
        Me.sprC5_Sheet1.Cells.Get(2, 0).Value = "c. 초조/공격성"
        Me.sprC5_Sheet1.Cells.Get(3, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(3, 0).ForeColor = System.Drawing.Color.Green
        Me.sprC5_Sheet1.Cells.Get(3, 0).Tag = "우울or낙담"
        Me.sprC5_Sheet1.Cells.Get(3, 0).Value = "d. 우울/낙담"
        Me.sprC5_Sheet1.Cells.Get(4, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(4, 0).ForeColor = System.Drawing.Color.Green
        Me.sprC5_Sheet1.Cells.Get(4, 0).Tag = "불안"
        Me.sprC5_Sheet1.Cells.Get(4, 0).Value = "e. 불안"
        Me.sprC5_Sheet1.Cells.Get(5, 0).Tag = "들뜬or기분or다행감"
        Me.sprC5_Sheet1.Cells.Get(5, 0).Value = "f. 들뜬 기분/다행감"
        Me.sprC5_Sheet1.Cells.Get(6, 0).Tag = "무감동or무관심"
        Me.sprC5_Sheet1.Cells.Get(6, 0).Value = "g. 무감동/무관심"
        Me.sprC5_Sheet1.Cells.Get(7, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(7, 0).ForeColor = System.Drawing.Color.Red
        Me.sprC5_Sheet1.Cells.Get(7, 0).Tag = "탈억제"
        Me.sprC5_Sheet1.Cells.Get(7, 0).Value = "h. 탈억제"
        Me.sprC5_Sheet1.Cells.Get(8, 0).Tag = "과민or불안정"
        Me.sprC5_Sheet1.Cells.Get(8, 0).Value = "i. 과민/불안정"
        Me.sprC5_Sheet1.Cells.Get(9, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(9, 0).ForeColor = System.Drawing.Color.Green
        Me.sprC5_Sheet1.Cells.Get(9, 0).Tag = "운동증상or반복적"
        Me.sprC5_Sheet1.Cells.Get(9, 0).Value = "j. 이상 운동증상 또는 반복적 행동"
        Me.sprC5_Sheet1.Cells.Get(10, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(10, 0).ForeColor = System.Drawing.Color.Green
        Me.sprC5_Sheet1.Cells.Get(10, 0).Tag = "수면or야간행동"
        Me.sprC5_Sheet1.Cells.Get(10, 0).Value = "k. 수면/야간행동"
        Me.sprC5_Sheet1.Cells.Get(11, 0).Tag = "식욕or식습관"
        Me.sprC5_Sheet1.Cells.Get(11, 0).Value = "l. 식욕/식습관의 변화"
        Me.sprC5_Sheet1.Cells.Get(12, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(12, 0).ForeColor = System.Drawing.Color.Red
        Me.sprC5_Sheet1.Cells.Get(12, 0).Tag = "저항"
        Me.sprC5_Sheet1.Cells.Get(12, 0).Value = "m. 케어에 대한 저항"
        Me.sprC5_Sheet1.Cells.Get(13, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(13, 0).ForeColor = System.Drawing.Color.Red
        Me.sprC5_Sheet1.Cells.Get(13, 0).Tag = "배회"
        Me.sprC5_Sheet1.Cells.Get(13, 0).Value = "n. 배회"
        Me.sprC5_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprC5_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprC5_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprC5_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprC5_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprC5_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprC5_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprC5_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprC5_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "항목"
        Me.sprC5_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "없음"
        Me.sprC5_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "가끔"
        Me.sprC5_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "자주"
        Me.sprC5_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "매우자주"
        Me.sprC5_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprC5_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprC5_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprC5_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprC5_Sheet1.ColumnHeader.Rows.Get(0).Height = 17.0!
        Me.sprC5_Sheet1.Columns.Get(0).Label = "항목"
        Me.sprC5_Sheet1.Columns.Get(0).Locked = True
        Me.sprC5_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(0).Width = 227.0!
        CheckBoxCellType13.Caption = "0"
        Me.sprC5_Sheet1.Columns.Get(1).CellType = CheckBoxCellType13
        Me.sprC5_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(1).Label = "없음"
        Me.sprC5_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(1).Width = 87.0!
        CheckBoxCellType14.Caption = "1"
        Me.sprC5_Sheet1.Columns.Get(2).CellType = CheckBoxCellType14
        Me.sprC5_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(2).Label = "가끔"
        Me.sprC5_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(2).Width = 87.0!
        CheckBoxCellType15.Caption = "2"
        Me.sprC5_Sheet1.Columns.Get(3).CellType = CheckBoxCellType15
        Me.sprC5_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(3).Label = "자주"
        Me.sprC5_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(3).Width = 87.0!
        CheckBoxCellType16.Caption = "3"
        Me.sprC5_Sheet1.Columns.Get(4).CellType = CheckBoxCellType16
        Me.sprC5_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(4).Label = "매우자주"
        Me.sprC5_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(4).Width = 87.0!
        Me.sprC5_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.DefaultStyle.Locked = False
        Me.sprC5_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprC5_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprC5_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprC5_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprC5_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprC5_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprC5_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprC5_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprC5_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprC5_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprC5_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprC5_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprC5_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprC5_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprC5_Sheet1.Rows.Default.Height = 13.0!
        Me.sprC5_Sheet1.Rows.Get(0).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(1).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(2).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(3).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(4).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(5).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(6).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(7).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(8).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(9).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(10).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(11).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(12).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(13).Height = 17.0!
        Me.sprC5_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprC5_Sheet1.SheetCornerStyle.Locked = False
        Me.sprC5_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprC5_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprC5_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(383, 694)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 14)
        Me.Label10.TabIndex = 207
        Me.Label10.Text = "d-2. 검사일"
        '
        'LabelX52
        '
        Me.LabelX52.AutoSize = True
        Me.LabelX52.BackColor = System.Drawing.Color.Transparent
        Me.LabelX52.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX52.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX52.ForeColor = System.Drawing.Color.Black
        Me.LabelX52.Location = New System.Drawing.Point(14, 550)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(210, 19)
        Me.LabelX52.TabIndex = 180
        Me.LabelX52.Text = "6. K-MMSE(또는 MMSE-K) 검사"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(246, 694)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 14)
        Me.Label11.TabIndex = 206
        Me.Label11.Text = "d-1. 점수(점)"
        '
        'pnlC1
        '
        Me.pnlC1.BackColor = System.Drawing.Color.White
        Me.pnlC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlC1.Controls.Add(Me.optC1_2)
        Me.pnlC1.Controls.Add(Me.optC1_0)
        Me.pnlC1.Controls.Add(Me.optC1_1)
        Me.pnlC1.Location = New System.Drawing.Point(111, 110)
        Me.pnlC1.Name = "pnlC1"
        Me.pnlC1.Size = New System.Drawing.Size(286, 22)
        Me.pnlC1.TabIndex = 3
        '
        'optC1_2
        '
        Me.optC1_2.AutoSize = True
        Me.optC1_2.BackColor = System.Drawing.Color.Transparent
        Me.optC1_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC1_2.Location = New System.Drawing.Point(180, 1)
        Me.optC1_2.Name = "optC1_2"
        Me.optC1_2.Size = New System.Drawing.Size(104, 18)
        Me.optC1_2.TabIndex = 5
        Me.optC1_2.Text = "2. 확인 불가"
        Me.optC1_2.UseVisualStyleBackColor = False
        '
        'optC1_0
        '
        Me.optC1_0.AutoSize = True
        Me.optC1_0.BackColor = System.Drawing.Color.Transparent
        Me.optC1_0.Checked = True
        Me.optC1_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC1_0.Location = New System.Drawing.Point(3, 1)
        Me.optC1_0.Name = "optC1_0"
        Me.optC1_0.Size = New System.Drawing.Size(71, 18)
        Me.optC1_0.TabIndex = 3
        Me.optC1_0.TabStop = True
        Me.optC1_0.Text = "0. 정상"
        Me.optC1_0.UseVisualStyleBackColor = False
        '
        'optC1_1
        '
        Me.optC1_1.AutoSize = True
        Me.optC1_1.BackColor = System.Drawing.Color.Transparent
        Me.optC1_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC1_1.Location = New System.Drawing.Point(75, 1)
        Me.optC1_1.Name = "optC1_1"
        Me.optC1_1.Size = New System.Drawing.Size(104, 18)
        Me.optC1_1.TabIndex = 4
        Me.optC1_1.Text = "1. 이상 있음"
        Me.optC1_1.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label12.Location = New System.Drawing.Point(28, 673)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(333, 14)
        Me.Label12.TabIndex = 205
        Me.Label12.Text = "c. GDS(Global Deterioration Scale) 검사실시 여부"
        '
        'pnlC7c
        '
        Me.pnlC7c.BackColor = System.Drawing.Color.White
        Me.pnlC7c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlC7c.Controls.Add(Me.optC7c_1)
        Me.pnlC7c.Controls.Add(Me.optC7c_0)
        Me.pnlC7c.Location = New System.Drawing.Point(389, 668)
        Me.pnlC7c.Name = "pnlC7c"
        Me.pnlC7c.Size = New System.Drawing.Size(153, 22)
        Me.pnlC7c.TabIndex = 14
        '
        'optC7c_1
        '
        Me.optC7c_1.AutoSize = True
        Me.optC7c_1.BackColor = System.Drawing.Color.Transparent
        Me.optC7c_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC7c_1.Location = New System.Drawing.Point(94, 1)
        Me.optC7c_1.Name = "optC7c_1"
        Me.optC7c_1.Size = New System.Drawing.Size(57, 18)
        Me.optC7c_1.TabIndex = 4
        Me.optC7c_1.Text = "1. 예"
        Me.optC7c_1.UseVisualStyleBackColor = False
        '
        'optC7c_0
        '
        Me.optC7c_0.AutoSize = True
        Me.optC7c_0.BackColor = System.Drawing.Color.Transparent
        Me.optC7c_0.Checked = True
        Me.optC7c_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC7c_0.Location = New System.Drawing.Point(3, 1)
        Me.optC7c_0.Name = "optC7c_0"
        Me.optC7c_0.Size = New System.Drawing.Size(85, 18)
        Me.optC7c_0.TabIndex = 3
        Me.optC7c_0.TabStop = True
        Me.optC7c_0.Text = "0. 아니오"
        Me.optC7c_0.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(383, 648)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 14)
        Me.Label6.TabIndex = 200
        Me.Label6.Text = "b-2. 검사일"
        '
        'pnlC4
        '
        Me.pnlC4.BackColor = System.Drawing.Color.White
    End Sub

End Class
End Namespace
