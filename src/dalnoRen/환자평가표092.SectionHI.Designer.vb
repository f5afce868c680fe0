Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.pnlMain_HI.Controls.Add(Me.btnH22)
        Me.pnlMain_HI.Controls.Add(Me.Panel34)
        Me.pnlMain_HI.Controls.Add(Me.btnH3a)
        Me.pnlMain_HI.Controls.Add(Me.Label43)
        Me.pnlMain_HI.Controls.Add(Me.LabelX30)
        Me.pnlMain_HI.Controls.Add(Me.Group2aPanel)
        Me.pnlMain_HI.Controls.Add(Me.Label50)
        Me.pnlMain_HI.Controls.Add(Me.Label42)
        Me.pnlMain_HI.Controls.Add(Me.LabelX97)
        Me.pnlMain_HI.Controls.Add(Me.LabelX106)
        Me.pnlMain_HI.Controls.Add(Me.LabelX29)
        Me.pnlMain_HI.Controls.Add(Me.SpreadI1)
        Me.pnlMain_HI.Controls.Add(Me.btnH23b)
        Me.pnlMain_HI.Controls.Add(Me.LabelX105)
        Me.pnlMain_HI.Controls.Add(Me.Label49)
        Me.pnlMain_HI.Controls.Add(Me.LabelX98)
        Me.pnlMain_HI.Controls.Add(Me.LabelX84)
        Me.pnlMain_HI.Controls.Add(Me.CheckI5_g)
        Me.pnlMain_HI.Controls.Add(Me.btnH21b)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_f)
        Me.pnlMain_HI.Controls.Add(Me.LabelX85)
        Me.pnlMain_HI.Controls.Add(Me.txtH23b_1)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_e)
        Me.pnlMain_HI.Controls.Add(Me.H21bDateTimeInput)
        Me.pnlMain_HI.Controls.Add(Me.dtiI2b)
        Me.pnlMain_HI.Controls.Add(Me.txtH21b_1)
        Me.pnlMain_HI.Controls.Add(Me.pnlI5d)
        Me.pnlMain_HI.Controls.Add(Me.LabelX89)
        Me.pnlMain_HI.Controls.Add(Me.LabelX101)
        Me.pnlMain_HI.Controls.Add(Me.pnlH4b)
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
        Me.pnlMain_HI.Controls.Add(Me.Group1Panel)
        Me.pnlMain_HI.Controls.Add(Me.LabelX104)
        Me.pnlMain_HI.Controls.Add(Me.pnlH3b)
        Me.pnlMain_HI.Controls.Add(Me.CheckI4_e)
        Me.pnlMain_HI.Controls.Add(Me.Panel28)
        Me.pnlMain_HI.Controls.Add(Me.chkI4_d)
        Me.pnlMain_HI.Controls.Add(Me.Label39)
        Me.pnlMain_HI.Controls.Add(Me.chkI4_c)
        Me.pnlMain_HI.Controls.Add(Me.Label33)
        Me.pnlMain_HI.Controls.Add(Me.Group3aPanel)
        Me.pnlMain_HI.Controls.Add(Me.Label34)
        Me.pnlMain_HI.Controls.Add(Me.Label38)
        Me.pnlMain_HI.Controls.Add(Me.Group22Panel)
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
        Me.pnlMain_HI.Size = New System.Drawing.Size(904, 774)
        Me.pnlMain_HI.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlMain_HI.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlMain_HI.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pnlMain_HI.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right Or DevComponents.DotNetBar.eBorderSide.Bottom
        Me.pnlMain_HI.Style.GradientAngle = 90
        Me.pnlMain_HI.TabIndex = 17
        Me.pnlMain_HI.TabItem = Me.tabiHI
        '
        'btnH4
        '
        Me.btnH4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnH4.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnH4.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnH4.Location = New System.Drawing.Point(569, 220)
        Me.btnH4.Name = "btnH4"
        Me.btnH4.Size = New System.Drawing.Size(26, 24)
        Me.btnH4.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.btnH4.Symbol = ChrW(&HF002)
        Me.btnH4.SymbolSize = 13.0!
        Me.btnH4.TabIndex = 256
        Me.btnH4.TabStop = False
        Me.btnH4.Tag = "Select"
        Me.btnH4.TextColor = System.Drawing.Color.White
        '
        'pnlI5e
        '
        Me.pnlI5e.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlI5e.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.pnlI5e.Controls.Add(Me.chkI5e_2)
        Me.pnlI5e.Controls.Add(Me.chkI5e_1)
        Me.pnlI5e.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlI5e.Enabled = False
        Me.pnlI5e.Location = New System.Drawing.Point(491, 663)
        Me.pnlI5e.Name = "pnlI5e"
        Me.pnlI5e.Size = New System.Drawing.Size(134, 23)
        Me.pnlI5e.Style.BackColor = System.Drawing.Color.White
        Me.pnlI5e.Style.BackColor2 = System.Drawing.Color.White
        Me.pnlI5e.Style.BackColorGradientAngle = 90
        Me.pnlI5e.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlI5e.Style.BorderBottomWidth = 1
        Me.pnlI5e.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlI5e.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlI5e.Style.BorderLeftWidth = 1
        Me.pnlI5e.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlI5e.Style.BorderRightWidth = 1
        Me.pnlI5e.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlI5e.Style.BorderTopWidth = 1
        Me.pnlI5e.Style.CornerDiameter = 4
        Me.pnlI5e.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pnlI5e.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.pnlI5e.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlI5e.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.pnlI5e.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pnlI5e.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pnlI5e.TabIndex = 28
        '
        'chkI5e_2
        '
        Me.chkI5e_2.AutoSize = True
        Me.chkI5e_2.BackColor = System.Drawing.Color.Transparent
        Me.chkI5e_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5e_2.Location = New System.Drawing.Point(55, 2)
        Me.chkI5e_2.Name = "chkI5e_2"
        Me.chkI5e_2.Size = New System.Drawing.Size(80, 17)
        Me.chkI5e_2.TabIndex = 118
        Me.chkI5e_2.Text = "2.발 이외"
        Me.chkI5e_2.UseVisualStyleBackColor = False
        '
        'chkI5e_1
        '
        Me.chkI5e_1.AutoSize = True
        Me.chkI5e_1.BackColor = System.Drawing.Color.Transparent
        Me.chkI5e_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5e_1.Location = New System.Drawing.Point(3, 2)
        Me.chkI5e_1.Name = "chkI5e_1"
        Me.chkI5e_1.Size = New System.Drawing.Size(50, 17)
        Me.chkI5e_1.TabIndex = 117
        Me.chkI5e_1.Text = "1.발"
        Me.chkI5e_1.UseVisualStyleBackColor = False
        '
        'CheckI5_h
        '
        Me.CheckI5_h.AutoSize = True
        Me.CheckI5_h.BackColor = System.Drawing.Color.Transparent
        Me.CheckI5_h.Checked = True
        Me.CheckI5_h.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckI5_h.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckI5_h.Location = New System.Drawing.Point(373, 685)
        Me.CheckI5_h.Name = "chkI5_h"
        Me.CheckI5_h.Size = New System.Drawing.Size(124, 17)
        Me.CheckI5_h.TabIndex = 32
        Me.CheckI5_h.Text = "h. 해당사항 없음"
        Me.CheckI5_h.UseVisualStyleBackColor = False
        '
        'H3bInput
        '
        Me.H3bInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.H3bInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H3bInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.H3bInput.Enabled = False
        Me.H3bInput.Location = New System.Drawing.Point(591, 197)
        Me.H3bInput.MaxValue = 99
        Me.H3bInput.MinValue = 0
        Me.H3bInput.Name = "iiH3b_2"
        Me.H3bInput.ShowUpDown = True
        Me.H3bInput.Size = New System.Drawing.Size(46, 21)
        Me.H3bInput.TabIndex = 11
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label71.Location = New System.Drawing.Point(488, 200)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(97, 14)
        Me.Label71.TabIndex = 255
        Me.Label71.Text = "b-2. 실시일수"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label70.Location = New System.Drawing.Point(217, 200)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(97, 14)
        Me.Label70.TabIndex = 254
        Me.Label70.Text = "b-1. 실시여부"
        '
        'btnH22
        '
        Me.btnH22.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnH22.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnH22.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnH22.Location = New System.Drawing.Point(453, 96)
        Me.btnH22.Name = "btnH22"
        Me.btnH22.Size = New System.Drawing.Size(25, 22)
        Me.btnH22.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.btnH22.Symbol = ChrW(&HF002)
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
        Me.btnH3a.Size = New System.Drawing.Size(47, 24)
        Me.btnH3a.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.btnH3a.Symbol = ChrW(&HF002)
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
        Me.LabelX30.Size = New System.Drawing.Size(902, 16)
        Me.LabelX30.TabIndex = 191
        Me.LabelX30.Text = "  H. 영 양 상 태"
        '
        'Group2aPanel
        '
        Me.Group2aPanel.BackColor = System.Drawing.Color.White
        Me.Group2aPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Group2aPanel.Controls.Add(Me.optI2a_1)
        Me.Group2aPanel.Controls.Add(Me.optI2a_0)
        Me.Group2aPanel.Location = New System.Drawing.Point(378, 452)
        Me.Group2aPanel.Name = "pnlI2a"
        Me.Group2aPanel.Size = New System.Drawing.Size(153, 22)
        Me.Group2aPanel.TabIndex = 14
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
        Me.LabelX29.Size = New System.Drawing.Size(920, 16)
        Me.LabelX29.TabIndex = 138
        Me.LabelX29.Text = "  I.  피 부 상 태"
        '
        'SpreadI1
        '
        Me.SpreadI1.AccessibleDescription = "FpSpread6, Sheet1, Row 0, Column 0, 욕창(압박성 궤양)"
        Me.SpreadI1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpreadI1.EditModePermanent = True
        Me.SpreadI1.EditModeReplace = True
        Me.SpreadI1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SpreadI1.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SpreadI1.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SpreadI1.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.SpreadI1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.SpreadI1.Location = New System.Drawing.Point(28, 374)
        Me.SpreadI1.Name = "sprI1"
        Me.SpreadI1.RetainSelectionBlock = False
        Me.SpreadI1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprI1_Sheet1})
        Me.SpreadI1.Size = New System.Drawing.Size(588, 56)
        Me.SpreadI1.TabIndex = 13
        Me.SpreadI1.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SpreadI1.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SpreadI1.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.SpreadI1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprI1_Sheet1
        '
        Me.sprI1_Sheet1.Reset()
        Me.sprI1_Sheet1.SheetName = "Sheet1"
        Me.sprI1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprI1_Sheet1.ColumnCount = 5
        Me.sprI1_Sheet1.RowCount = 2
        Me.sprI1_Sheet1.RowHeader.ColumnCount = 0
        Me.sprI1_Sheet1.Cells.Get(0, 0).Value = "욕창(압박성 궤양)"
        Me.sprI1_Sheet1.Cells.Get(0, 2).Value = False
        Me.sprI1_Sheet1.Cells.Get(1, 0).Value = "울혈성 또는 허혈성 궤양 등"
        Me.sprI1_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "항목"
        Me.sprI1_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "1단계"
        Me.sprI1_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "2단계"
        Me.sprI1_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "3단계"
        Me.sprI1_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "4단계"
        Me.sprI1_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.ColumnHeader.Rows.Get(0).Height = 17.0!
        Me.sprI1_Sheet1.Columns.Get(0).Label = "항목"
        Me.sprI1_Sheet1.Columns.Get(0).Locked = True
        Me.sprI1_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(0).Width = 189.0!
        TextCellType1.CharacterSet = FarPoint.Win.Spread.CellType.CharacterSet.Numeric
        TextCellType1.MaxLength = 2
        Me.sprI1_Sheet1.Columns.Get(1).CellType = TextCellType1
        Me.sprI1_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(1).Label = "1단계"
        Me.sprI1_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(1).Width = 99.0!
        TextCellType2.CharacterSet = FarPoint.Win.Spread.CellType.CharacterSet.Numeric
        TextCellType2.MaxLength = 2
        Me.sprI1_Sheet1.Columns.Get(2).CellType = TextCellType2
        Me.sprI1_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(2).Label = "2단계"
        Me.sprI1_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(2).Width = 99.0!
        TextCellType3.CharacterSet = FarPoint.Win.Spread.CellType.CharacterSet.Numeric
        TextCellType3.MaxLength = 2
        Me.sprI1_Sheet1.Columns.Get(3).CellType = TextCellType3
        Me.sprI1_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(3).Label = "3단계"
        Me.sprI1_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(3).Width = 99.0!
        TextCellType4.CharacterSet = FarPoint.Win.Spread.CellType.CharacterSet.Numeric
        TextCellType4.MaxLength = 2
        Me.sprI1_Sheet1.Columns.Get(4).CellType = TextCellType4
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
        Me.sprI1_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprI1_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprI1_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprI1_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.Rows.Default.Height = 16.0!
        Me.sprI1_Sheet1.Rows.Get(0).Height = 18.0!
        Me.sprI1_Sheet1.Rows.Get(1).Height = 18.0!
        Me.sprI1_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.SheetCornerStyle.Locked = False
        Me.sprI1_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprI1_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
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
        Me.btnH23b.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.btnH23b.Symbol = ChrW(&HF002)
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
        'CheckI5_g
        '
        Me.CheckI5_g.AutoSize = True
        Me.CheckI5_g.BackColor = System.Drawing.Color.Transparent
        Me.CheckI5_g.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckI5_g.Location = New System.Drawing.Point(231, 685)
        Me.CheckI5_g.Name = "chkI5_g"
        Me.CheckI5_g.Size = New System.Drawing.Size(124, 17)
        Me.CheckI5_g.TabIndex = 30
        Me.CheckI5_g.Text = "g. 화상관련 처치"
        Me.CheckI5_g.UseVisualStyleBackColor = False
        '
        'btnH21b
        '
        Me.btnH21b.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnH21b.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnH21b.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnH21b.Location = New System.Drawing.Point(569, 70)
        Me.btnH21b.Name = "btnH21b"
        Me.btnH21b.Size = New System.Drawing.Size(25, 22)
        Me.btnH21b.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.btnH21b.Symbol = ChrW(&HF002)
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
        Me.chkI5_f.Text = "f. 수술창상 치료"
        Me.chkI5_f.UseVisualStyleBackColor = False
        '
        'LabelX85
        '
        Me.LabelX85.AutoSize = True
        Me.LabelX85.BackColor = System.Drawing.Color.Transparent
        Me.LabelX85.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX85.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX85.ForeColor = System.Drawing.Color.Black
        Me.LabelX85.Location = New System.Drawing.Point(15, 49)
        Me.LabelX85.Name = "LabelX85"
        Me.LabelX85.Size = New System.Drawing.Size(67, 19)
        Me.LabelX85.TabIndex = 191
        Me.LabelX85.Text = "2-1. 체중"
        '
        'txtH23b_1
        '
        Me.txtH23b_1.Border.Class = "TextBoxBorder"
        Me.txtH23b_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtH23b_1.Enabled = False
        Me.txtH23b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtH23b_1.ForeColor = System.Drawing.Color.Red
        Me.txtH23b_1.Location = New System.Drawing.Point(302, 145)
        Me.txtH23b_1.MaxLength = 3
        Me.txtH23b_1.Name = "txtH23b_1"
        Me.txtH23b_1.PreventEnterBeep = True
        Me.txtH23b_1.Size = New System.Drawing.Size(44, 22)
        Me.txtH23b_1.TabIndex = 7
        Me.txtH23b_1.Tag = ""
        Me.txtH23b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtH23b_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'chkI5_e
        '
        Me.chkI5_e.AutoSize = True
        Me.chkI5_e.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_e.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_e.Location = New System.Drawing.Point(37, 664)
        Me.chkI5_e.Name = "chkI5_e"
        Me.chkI5_e.Size = New System.Drawing.Size(319, 17)
        Me.chkI5_e.TabIndex = 27
        Me.chkI5_e.Text = "e. 피부궤양(욕창 및 울혈성궤양 등) 이외의 드레싱"
        Me.chkI5_e.UseVisualStyleBackColor = False
        '
        'H21bDateTimeInput
        '
        Me.H21bDateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.H21bDateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H21bDateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.H21bDateTimeInput.Enabled = False
        Me.H21bDateTimeInput.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.H21bDateTimeInput.ForeColor = System.Drawing.Color.Red
        Me.H21bDateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.H21bDateTimeInput.IsPopupCalendarOpen = False
        Me.H21bDateTimeInput.Location = New System.Drawing.Point(459, 70)
        Me.H21bDateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H21bDateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.H21bDateTimeInput.MonthCalendar.ClearButtonVisible = True
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H21bDateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.H21bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.H21bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.H21bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.H21bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H21bDateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.H21bDateTimeInput.Name = "dtiH21b_2"
        Me.H21bDateTimeInput.Size = New System.Drawing.Size(108, 22)
        Me.H21bDateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.H21bDateTimeInput.TabIndex = 4
        '
        'dtiI2b
        '
        Me.dtiI2b.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiI2b.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiI2b.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiI2b.Enabled = False
        Me.dtiI2b.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtiI2b.ForeColor = System.Drawing.Color.Red
        Me.dtiI2b.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtiI2b.IsPopupCalendarOpen = False
        Me.dtiI2b.Location = New System.Drawing.Point(233, 477)
        Me.dtiI2b.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiI2b.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiI2b.MonthCalendar.ClearButtonVisible = True
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiI2b.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.dtiI2b.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiI2b.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiI2b.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiI2b.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiI2b.MonthCalendar.TodayButtonVisible = True
        Me.dtiI2b.Name = "dtiI2b"
        Me.dtiI2b.Size = New System.Drawing.Size(102, 22)
        Me.dtiI2b.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.dtiI2b.TabIndex = 15
        '
        'txtH21b_1
        '
        Me.txtH21b_1.Border.Class = "TextBoxBorder"
        Me.txtH21b_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtH21b_1.Enabled = False
        Me.txtH21b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtH21b_1.ForeColor = System.Drawing.Color.Red
        Me.txtH21b_1.Location = New System.Drawing.Point(302, 70)
        Me.txtH21b_1.MaxLength = 3
        Me.txtH21b_1.Name = "txtH21b_1"
        Me.txtH21b_1.PreventEnterBeep = True
        Me.txtH21b_1.Size = New System.Drawing.Size(44, 22)
        Me.txtH21b_1.TabIndex = 3
        Me.txtH21b_1.Tag = ""
        Me.txtH21b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtH21b_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'pnlI5d
        '
        Me.pnlI5d.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlI5d.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.pnlI5d.Controls.Add(Me.chkI5d_2)
        Me.pnlI5d.Controls.Add(Me.chkI5d_1)
        Me.pnlI5d.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlI5d.Enabled = False
        Me.pnlI5d.Location = New System.Drawing.Point(491, 639)
        Me.pnlI5d.Name = "pnlI5d"
        Me.pnlI5d.Size = New System.Drawing.Size(134, 23)
        Me.pnlI5d.Style.BackColor = System.Drawing.Color.White
        Me.pnlI5d.Style.BackColor2 = System.Drawing.Color.White
        Me.pnlI5d.Style.BackColorGradientAngle = 90
        Me.pnlI5d.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlI5d.Style.BorderBottomWidth = 1
        Me.pnlI5d.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlI5d.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlI5d.Style.BorderLeftWidth = 1
        Me.pnlI5d.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlI5d.Style.BorderRightWidth = 1
        Me.pnlI5d.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlI5d.Style.BorderTopWidth = 1
        Me.pnlI5d.Style.CornerDiameter = 4
        Me.pnlI5d.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
    End Sub

End Class
End Namespace
