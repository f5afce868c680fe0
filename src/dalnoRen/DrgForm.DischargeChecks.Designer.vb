Namespace dalnoRen
Partial Class DrgForm
    Inherits DevComponents.DotNetBar.OfficeForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'GroupPanel15
        '
        Me.GroupPanel15.Location = New System.Drawing.Point(300, 471)
        Me.GroupPanel15.Name = "GroupPanel15"
        Me.GroupPanel15.Size = New System.Drawing.Size(123, 21)
        '
        '
        '
        Me.GroupPanel15.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel15.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel15.Style.BackColorGradientAngle = 90
        Me.GroupPanel15.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderBottomWidth = 1
        Me.GroupPanel15.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel15.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderLeftWidth = 1
        Me.GroupPanel15.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderRightWidth = 1
        Me.GroupPanel15.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderTopWidth = 1
        Me.GroupPanel15.Style.CornerDiameter = 4
        Me.GroupPanel15.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel15.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel15.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel15.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel15.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel15.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel15.TabIndex = 95

        'opt325_1
        '
        Me.opt325_1.AutoSize = True
        Me.opt325_1.BackColor = System.Drawing.Color.Transparent
        Me.opt325_1.Location = New System.Drawing.Point(66, 0)
        Me.opt325_1.Name = "opt325_1"
        Me.opt325_1.Size = New System.Drawing.Size(47, 16)
        Me.opt325_1.TabIndex = 4
        Me.opt325_1.Text = "있음"
        Me.opt325_1.UseVisualStyleBackColor = False
        'opt325_0
        '
        Me.opt325_0.AutoSize = True
        Me.opt325_0.BackColor = System.Drawing.Color.Transparent
        Me.opt325_0.Checked = True
        Me.opt325_0.Location = New System.Drawing.Point(3, 0)
        Me.opt325_0.Name = "opt325_0"
        Me.opt325_0.Size = New System.Drawing.Size(47, 16)
        Me.opt325_0.TabIndex = 3
        Me.opt325_0.TabStop = True
        Me.opt325_0.Text = "없음"
        Me.opt325_0.UseVisualStyleBackColor = False
        '
        'LabelX21
        '
        Me.LabelX21.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX21.Location = New System.Drawing.Point(28, 248)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(266, 21)
        Me.LabelX21.TabIndex = 75
        Me.LabelX21.Text = "3. 수술 합병증 및 부작용"
        '
        'LabelX31
        '
        Me.LabelX31.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX31.Location = New System.Drawing.Point(50, 471)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(244, 21)
        Me.LabelX31.TabIndex = 94
        Me.LabelX31.Text = "5) 수술부위출혈"
        '
        'GroupPanel7
        '
        Me.GroupPanel7.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel7.Controls.Add(Me.opt23_1)
        Me.GroupPanel7.Controls.Add(Me.opt23_0)
        Me.GroupPanel7.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel7.Location = New System.Drawing.Point(300, 248)
        Me.GroupPanel7.Name = "GroupPanel7"
        Me.GroupPanel7.Size = New System.Drawing.Size(123, 21)
        '
        '
        '
        Me.GroupPanel7.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel7.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel7.Style.BackColorGradientAngle = 90
        Me.GroupPanel7.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderBottomWidth = 1
        Me.GroupPanel7.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel7.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderLeftWidth = 1
        Me.GroupPanel7.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderRightWidth = 1
        Me.GroupPanel7.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderTopWidth = 1
        Me.GroupPanel7.Style.CornerDiameter = 4
        Me.GroupPanel7.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel7.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel7.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel7.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel7.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel7.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel7.TabIndex = 76

        'opt23_1
        '
        Me.opt23_1.AutoSize = True
        Me.opt23_1.BackColor = System.Drawing.Color.Transparent
        Me.opt23_1.Location = New System.Drawing.Point(66, 0)
        Me.opt23_1.Name = "opt23_1"
        Me.opt23_1.Size = New System.Drawing.Size(47, 16)
        Me.opt23_1.TabIndex = 4
        Me.opt23_1.Text = "있음"
        Me.opt23_1.UseVisualStyleBackColor = False
        'opt23_0
        '
        Me.opt23_0.AutoSize = True
        Me.opt23_0.BackColor = System.Drawing.Color.Transparent
        Me.opt23_0.Checked = True
        Me.opt23_0.Location = New System.Drawing.Point(3, 0)
        Me.opt23_0.Name = "opt23_0"
        Me.opt23_0.Size = New System.Drawing.Size(47, 16)
        Me.opt23_0.TabIndex = 3
        Me.opt23_0.TabStop = True
        Me.opt23_0.Text = "없음"
        Me.opt23_0.UseVisualStyleBackColor = False
        '
        'GroupPanel14
        '
        Me.GroupPanel14.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel14.Controls.Add(Me.opt324_1)
        Me.GroupPanel14.Controls.Add(Me.opt324_0)
        Me.GroupPanel14.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel14.Location = New System.Drawing.Point(300, 449)
        Me.GroupPanel14.Name = "GroupPanel14"
        Me.GroupPanel14.Size = New System.Drawing.Size(123, 21)
        '
        '
        '
        Me.GroupPanel14.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel14.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel14.Style.BackColorGradientAngle = 90
        Me.GroupPanel14.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderBottomWidth = 1
        Me.GroupPanel14.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel14.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderLeftWidth = 1
        Me.GroupPanel14.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderRightWidth = 1
        Me.GroupPanel14.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderTopWidth = 1
        Me.GroupPanel14.Style.CornerDiameter = 4
        Me.GroupPanel14.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel14.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel14.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel14.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel14.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel14.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel14.TabIndex = 93

        'opt324_1
        '
        Me.opt324_1.AutoSize = True
        Me.opt324_1.BackColor = System.Drawing.Color.Transparent
        Me.opt324_1.Location = New System.Drawing.Point(66, 0)
        Me.opt324_1.Name = "opt324_1"
        Me.opt324_1.Size = New System.Drawing.Size(47, 16)
        Me.opt324_1.TabIndex = 4
        Me.opt324_1.Text = "있음"
        Me.opt324_1.UseVisualStyleBackColor = False
        'opt324_0
        '
        Me.opt324_0.AutoSize = True
        Me.opt324_0.BackColor = System.Drawing.Color.Transparent
        Me.opt324_0.Checked = True
        Me.opt324_0.Location = New System.Drawing.Point(3, 0)
        Me.opt324_0.Name = "opt324_0"
        Me.opt324_0.Size = New System.Drawing.Size(47, 16)
        Me.opt324_0.TabIndex = 3
        Me.opt324_0.TabStop = True
        Me.opt324_0.Text = "없음"
        Me.opt324_0.UseVisualStyleBackColor = False
        '
        'cmb23_1
        '
        Me.cmb23_1.DisplayMember = "Text"
        Me.cmb23_1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb23_1.Enabled = False
        Me.cmb23_1.FormattingEnabled = True
        Me.cmb23_1.ItemHeight = 16
        Me.cmb23_1.Location = New System.Drawing.Point(429, 248)
        Me.cmb23_1.Name = "cmb23_1"
        Me.cmb23_1.Size = New System.Drawing.Size(166, 22)
        Me.cmb23_1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmb23_1.TabIndex = 77
        '
        'LabelX30
        '
        Me.LabelX30.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX30.Location = New System.Drawing.Point(50, 449)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(244, 21)
        Me.LabelX30.TabIndex = 92
        Me.LabelX30.Text = "4) 통증"
        '
        'cmb23_2
        '
        Me.cmb23_2.DisplayMember = "Text"
        Me.cmb23_2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb23_2.Enabled = False
        Me.cmb23_2.FormattingEnabled = True
        Me.cmb23_2.ItemHeight = 16
        Me.cmb23_2.Location = New System.Drawing.Point(601, 248)
        Me.cmb23_2.Name = "cmb23_2"
        Me.cmb23_2.Size = New System.Drawing.Size(183, 22)
        Me.cmb23_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmb23_2.TabIndex = 78
        '
        'GroupPanel13
        '
        Me.GroupPanel13.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel13.Controls.Add(Me.opt323_1)
        Me.GroupPanel13.Controls.Add(Me.opt323_0)
        Me.GroupPanel13.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel13.Location = New System.Drawing.Point(300, 427)
        Me.GroupPanel13.Name = "GroupPanel13"
        Me.GroupPanel13.Size = New System.Drawing.Size(123, 21)
        '
        '
        '
        Me.GroupPanel13.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel13.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel13.Style.BackColorGradientAngle = 90
        Me.GroupPanel13.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderBottomWidth = 1
        Me.GroupPanel13.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel13.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderLeftWidth = 1
        Me.GroupPanel13.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderRightWidth = 1
        Me.GroupPanel13.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderTopWidth = 1
        Me.GroupPanel13.Style.CornerDiameter = 4
        Me.GroupPanel13.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel13.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel13.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel13.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel13.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel13.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel13.TabIndex = 91

        'opt323_1
        '
        Me.opt323_1.AutoSize = True
        Me.opt323_1.BackColor = System.Drawing.Color.Transparent
        Me.opt323_1.Location = New System.Drawing.Point(66, 0)
        Me.opt323_1.Name = "opt323_1"
        Me.opt323_1.Size = New System.Drawing.Size(47, 16)
        Me.opt323_1.TabIndex = 4
        Me.opt323_1.Text = "있음"
        Me.opt323_1.UseVisualStyleBackColor = False
        'opt323_0
        '
        Me.opt323_0.AutoSize = True
        Me.opt323_0.BackColor = System.Drawing.Color.Transparent
        Me.opt323_0.Checked = True
        Me.opt323_0.Location = New System.Drawing.Point(3, 0)
        Me.opt323_0.Name = "opt323_0"
        Me.opt323_0.Size = New System.Drawing.Size(47, 16)
        Me.opt323_0.TabIndex = 3
        Me.opt323_0.TabStop = True
        Me.opt323_0.Text = "없음"
        Me.opt323_0.UseVisualStyleBackColor = False
        '
        'LabelX23
        '
        Me.LabelX23.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX23.Location = New System.Drawing.Point(28, 270)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(266, 21)
        Me.LabelX23.TabIndex = 79
        Me.LabelX23.Text = "4. 합병증 치료를 위한 수술 및 처치"
        '
        'LabelX29
        '
        Me.LabelX29.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX29.Location = New System.Drawing.Point(50, 427)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(244, 21)
        Me.LabelX29.TabIndex = 90
        Me.LabelX29.Text = "3) 체온 : 측정방법 불문하고 38.3℃ 이상"
        '
        'GroupPanel8
        '
        Me.GroupPanel8.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel8.Controls.Add(Me.opt24_1)
        Me.GroupPanel8.Controls.Add(Me.opt24_0)
        Me.GroupPanel8.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel8.Location = New System.Drawing.Point(300, 270)
        Me.GroupPanel8.Name = "GroupPanel8"
        Me.GroupPanel8.Size = New System.Drawing.Size(123, 21)
        '
        '
        '
        Me.GroupPanel8.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel8.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel8.Style.BackColorGradientAngle = 90
        Me.GroupPanel8.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderBottomWidth = 1
        Me.GroupPanel8.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel8.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderLeftWidth = 1
        Me.GroupPanel8.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderRightWidth = 1
        Me.GroupPanel8.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderTopWidth = 1
        Me.GroupPanel8.Style.CornerDiameter = 4
        Me.GroupPanel8.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel8.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel8.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel8.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel8.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel8.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel8.TabIndex = 80

        'opt24_1
        '
        Me.opt24_1.AutoSize = True
        Me.opt24_1.BackColor = System.Drawing.Color.Transparent
        Me.opt24_1.Location = New System.Drawing.Point(66, 0)
        Me.opt24_1.Name = "opt24_1"
        Me.opt24_1.Size = New System.Drawing.Size(47, 16)
        Me.opt24_1.TabIndex = 4
        Me.opt24_1.Text = "있음"
        Me.opt24_1.UseVisualStyleBackColor = False
        'opt24_0
        '
        Me.opt24_0.AutoSize = True
        Me.opt24_0.BackColor = System.Drawing.Color.Transparent
        Me.opt24_0.Checked = True
        Me.opt24_0.Location = New System.Drawing.Point(3, 0)
        Me.opt24_0.Name = "opt24_0"
        Me.opt24_0.Size = New System.Drawing.Size(47, 16)
        Me.opt24_0.TabIndex = 3
        Me.opt24_0.TabStop = True
        Me.opt24_0.Text = "없음"
        Me.opt24_0.UseVisualStyleBackColor = False
        '
        'GroupPanel12
        '
        Me.GroupPanel12.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel12.Controls.Add(Me.opt322_1)
        Me.GroupPanel12.Controls.Add(Me.opt322_0)
        Me.GroupPanel12.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel12.Location = New System.Drawing.Point(535, 405)
        Me.GroupPanel12.Name = "GroupPanel12"
        Me.GroupPanel12.Size = New System.Drawing.Size(123, 21)
        '
        '
        '
        Me.GroupPanel12.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel12.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel12.Style.BackColorGradientAngle = 90
        Me.GroupPanel12.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderBottomWidth = 1
        Me.GroupPanel12.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel12.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderLeftWidth = 1
        Me.GroupPanel12.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderRightWidth = 1
        Me.GroupPanel12.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderTopWidth = 1
        Me.GroupPanel12.Style.CornerDiameter = 4
        Me.GroupPanel12.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel12.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel12.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel12.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel12.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel12.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel12.TabIndex = 89

        'opt322_1
        '
        Me.opt322_1.AutoSize = True
        Me.opt322_1.BackColor = System.Drawing.Color.Transparent
        Me.opt322_1.Location = New System.Drawing.Point(66, 0)
        Me.opt322_1.Name = "opt322_1"
        Me.opt322_1.Size = New System.Drawing.Size(47, 16)
        Me.opt322_1.TabIndex = 4
        Me.opt322_1.Text = "있음"
        Me.opt322_1.UseVisualStyleBackColor = False
        'opt322_0
        '
        Me.opt322_0.AutoSize = True
        Me.opt322_0.BackColor = System.Drawing.Color.Transparent
        Me.opt322_0.Checked = True
        Me.opt322_0.Location = New System.Drawing.Point(3, 0)
        Me.opt322_0.Name = "opt322_0"
        Me.opt322_0.Size = New System.Drawing.Size(47, 16)
        Me.opt322_0.TabIndex = 3
        Me.opt322_0.TabStop = True
        Me.opt322_0.Text = "없음"
        Me.opt322_0.UseVisualStyleBackColor = False
        '
        'LabelX24
        '
        Me.LabelX24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX24.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        '
        '
        '
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.FontBold = True
        Me.LabelX24.ForeColor = System.Drawing.Color.Blue
        Me.LabelX24.Location = New System.Drawing.Point(9, 295)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(820, 16)
        Me.LabelX24.TabIndex = 81
        Me.LabelX24.Text = "  3. 퇴원 전 진료의 점검 사항"
        '
        'LabelX28
        '
        Me.LabelX28.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX28.Location = New System.Drawing.Point(50, 405)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(479, 21)
        Me.LabelX28.TabIndex = 88
        Me.LabelX28.Text = "2) 맥박 :  50회/min 이하 (β-blocker 투여시 45회/min 또는 120회/min 이상)"
        '
        'LabelX25
        '
        Me.LabelX25.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX25.Location = New System.Drawing.Point(28, 314)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(187, 21)
        Me.LabelX25.TabIndex = 82
        Me.LabelX25.Text = "1. 퇴원의 유형(정상퇴원 여부)"
        '
        'GroupPanel11
        '
        Me.GroupPanel11.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel11.Controls.Add(Me.opt321_1)
        Me.GroupPanel11.Controls.Add(Me.opt321_0)
        Me.GroupPanel11.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel11.Location = New System.Drawing.Point(535, 383)
        Me.GroupPanel11.Name = "GroupPanel11"
        Me.GroupPanel11.Size = New System.Drawing.Size(123, 21)
        '
        '
        '
        Me.GroupPanel11.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel11.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel11.Style.BackColorGradientAngle = 90
        Me.GroupPanel11.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderBottomWidth = 1
        Me.GroupPanel11.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel11.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderLeftWidth = 1
        Me.GroupPanel11.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderRightWidth = 1
        Me.GroupPanel11.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderTopWidth = 1
        Me.GroupPanel11.Style.CornerDiameter = 4
        Me.GroupPanel11.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel11.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel11.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel11.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel11.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel11.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel11.TabIndex = 87

        'opt321_1
        '
        Me.opt321_1.AutoSize = True
        Me.opt321_1.BackColor = System.Drawing.Color.Transparent
        Me.opt321_1.Location = New System.Drawing.Point(66, 0)
        Me.opt321_1.Name = "opt321_1"
        Me.opt321_1.Size = New System.Drawing.Size(47, 16)
        Me.opt321_1.TabIndex = 4
        Me.opt321_1.Text = "있음"
        Me.opt321_1.UseVisualStyleBackColor = False
        'opt321_0
        '
        Me.opt321_0.AutoSize = True
        Me.opt321_0.BackColor = System.Drawing.Color.Transparent
        Me.opt321_0.Checked = True
        Me.opt321_0.Location = New System.Drawing.Point(3, 0)
        Me.opt321_0.Name = "opt321_0"
        Me.opt321_0.Size = New System.Drawing.Size(47, 16)
        Me.opt321_0.TabIndex = 3
        Me.opt321_0.TabStop = True
        Me.opt321_0.Text = "없음"
        Me.opt321_0.UseVisualStyleBackColor = False
        '
        'GroupPanel9
        '
        Me.GroupPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel9.Controls.Add(Me.opt31_1)
        Me.GroupPanel9.Controls.Add(Me.opt31_0)
        Me.GroupPanel9.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel9.Location = New System.Drawing.Point(300, 314)
        Me.GroupPanel9.Name = "GroupPanel9"
        Me.GroupPanel9.Size = New System.Drawing.Size(123, 21)
        '
        '
        '
        Me.GroupPanel9.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel9.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel9.Style.BackColorGradientAngle = 90
        Me.GroupPanel9.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderBottomWidth = 1
        Me.GroupPanel9.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel9.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderLeftWidth = 1
        Me.GroupPanel9.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderRightWidth = 1
        Me.GroupPanel9.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderTopWidth = 1
        Me.GroupPanel9.Style.CornerDiameter = 4
        Me.GroupPanel9.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel9.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel9.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel9.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel9.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel9.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel9.TabIndex = 83

        'opt31_1
        '
        Me.opt31_1.AutoSize = True
        Me.opt31_1.BackColor = System.Drawing.Color.Transparent
        Me.opt31_1.Location = New System.Drawing.Point(66, 0)
        Me.opt31_1.Name = "opt31_1"
        Me.opt31_1.Size = New System.Drawing.Size(47, 16)
        Me.opt31_1.TabIndex = 4
        Me.opt31_1.Text = "이상"
        Me.opt31_1.UseVisualStyleBackColor = False
        'opt31_0
        '
        Me.opt31_0.AutoSize = True
        Me.opt31_0.BackColor = System.Drawing.Color.Transparent
        Me.opt31_0.Checked = True
        Me.opt31_0.Location = New System.Drawing.Point(3, 0)
        Me.opt31_0.Name = "opt31_0"
        Me.opt31_0.Size = New System.Drawing.Size(47, 16)
        Me.opt31_0.TabIndex = 3
        Me.opt31_0.TabStop = True
        Me.opt31_0.Text = "정상"
        Me.opt31_0.UseVisualStyleBackColor = False
        '
        'LabelX27
        '
        Me.LabelX27.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX27.Location = New System.Drawing.Point(50, 383)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(479, 21)
        Me.LabelX27.TabIndex = 86
        Me.LabelX27.Text = "1) 혈압 : SBP(<85mmHG or > 180mmHG)  /  DBP(<50mmHG or > 110mmHG)"
        '
        'pnl31
        '
        Me.pnl31.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnl31.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.pnl31.Controls.Add(Me.opt311_4)
        Me.pnl31.Controls.Add(Me.opt311_3)
        Me.pnl31.Controls.Add(Me.opt311_2)
        Me.pnl31.Controls.Add(Me.opt311_1)
        Me.pnl31.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnl31.Enabled = False
        Me.pnl31.Location = New System.Drawing.Point(50, 338)
        Me.pnl31.Name = "pnl31"
        Me.pnl31.Size = New System.Drawing.Size(761, 24)
        '
        '
        '
        Me.pnl31.Style.BackColor = System.Drawing.Color.White
        Me.pnl31.Style.BackColor2 = System.Drawing.Color.White
        Me.pnl31.Style.BackColorGradientAngle = 90
        Me.pnl31.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnl31.Style.BorderBottomWidth = 1
        Me.pnl31.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnl31.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnl31.Style.BorderLeftWidth = 1
        Me.pnl31.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnl31.Style.BorderRightWidth = 1
        Me.pnl31.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnl31.Style.BorderTopWidth = 1
        Me.pnl31.Style.CornerDiameter = 4
        Me.pnl31.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnl31.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.pnl31.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnl31.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.pnl31.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.pnl31.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pnl31.TabIndex = 84

        'opt311_4
        '
        Me.opt311_4.AutoSize = True
        Me.opt311_4.BackColor = System.Drawing.Color.Transparent
        Me.opt311_4.Location = New System.Drawing.Point(680, 0)
        Me.opt311_4.Name = "opt311_4"
        Me.opt311_4.Size = New System.Drawing.Size(61, 16)
        Me.opt311_4.TabIndex = 6
        Me.opt311_4.Text = "4. 사망"
        Me.opt311_4.UseVisualStyleBackColor = False
        'opt311_3
        '
        Me.opt311_3.AutoSize = True
        Me.opt311_3.BackColor = System.Drawing.Color.Transparent
        Me.opt311_3.Location = New System.Drawing.Point(461, 0)
        Me.opt311_3.Name = "opt311_3"
        Me.opt311_3.Size = New System.Drawing.Size(189, 16)
        Me.opt311_3.TabIndex = 5
        Me.opt311_3.Text = "3. 타 의료기관으로의 기타전원"
        Me.opt311_3.UseVisualStyleBackColor = False
        'opt311_2
        '
        Me.opt311_2.AutoSize = True
        Me.opt311_2.BackColor = System.Drawing.Color.Transparent
        Me.opt311_2.Location = New System.Drawing.Point(247, 0)
        Me.opt311_2.Name = "opt311_2"
        Me.opt311_2.Size = New System.Drawing.Size(189, 16)
        Me.opt311_2.TabIndex = 4
        Me.opt311_2.Text = "2. 타 의료기관으로의 응급전원"
        Me.opt311_2.UseVisualStyleBackColor = False
        'opt311_1
        '
        Me.opt311_1.AutoSize = True
        Me.opt311_1.BackColor = System.Drawing.Color.Transparent
        Me.opt311_1.Location = New System.Drawing.Point(3, 0)
        Me.opt311_1.Name = "opt311_1"
        Me.opt311_1.Size = New System.Drawing.Size(181, 16)
        Me.opt311_1.TabIndex = 3
        Me.opt311_1.Text = "1. 의학적 권고에 반하는 퇴원"
        Me.opt311_1.UseVisualStyleBackColor = False
        '
        'LabelX26
        '
        Me.LabelX26.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX26.Location = New System.Drawing.Point(28, 365)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(395, 21)
        Me.LabelX26.TabIndex = 85
        Me.LabelX26.Text = "2. 퇴원시 환자 상태의 안정성(퇴원 전 24시간 이내)"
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
        Me.dtpYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpYmd.ButtonDropDown.Visible = True
        Me.dtpYmd.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtpYmd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtpYmd.IsPopupCalendarOpen = False
        Me.dtpYmd.Location = New System.Drawing.Point(62, 29)
        '
        '
        '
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
        Me.dtpYmd.Value = New Date(2023, 2, 17, 12, 8, 23, 728)

        'lblByungSil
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
        Me.lblByungSil.Location = New System.Drawing.Point(686, 29)
        Me.lblByungSil.Name = "lblByungSil"
        Me.lblByungSil.Size = New System.Drawing.Size(92, 21)
        Me.lblByungSil.TabIndex = 22
        Me.lblByungSil.TextAlignment = System.Drawing.StringAlignment.Center

        'lblStartYmd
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
        Me.lblStartYmd.Location = New System.Drawing.Point(416, 29)
        Me.lblStartYmd.Name = "lblStartYmd"
        Me.lblStartYmd.Size = New System.Drawing.Size(83, 21)
        Me.lblStartYmd.TabIndex = 21
        Me.lblStartYmd.TextAlignment = System.Drawing.StringAlignment.Center

        'lblIbymd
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
        Me.lblIbymd.Location = New System.Drawing.Point(266, 29)
        Me.lblIbymd.Name = "lblIbymd"
        Me.lblIbymd.Size = New System.Drawing.Size(83, 21)
        Me.lblIbymd.TabIndex = 20
        Me.lblIbymd.TextAlignment = System.Drawing.StringAlignment.Center

        'lblJumin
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
        Me.lblJumin.Location = New System.Drawing.Point(566, 4)
        Me.lblJumin.Name = "lblJumin"
        Me.lblJumin.Size = New System.Drawing.Size(117, 21)
        Me.lblJumin.TabIndex = 18
        Me.lblJumin.TextAlignment = System.Drawing.StringAlignment.Center

        'lblNai
        '
        Me.lblNai.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblNai.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblNai.BackgroundStyle.BorderBottomWidth = 1

    End Sub

End Class
End Namespace
