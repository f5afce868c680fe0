Namespace dalnoRen
Partial Class 환자평가표090
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.chkI5_f.Text = "f. 수술창상 치료"
        Me.chkI5_f.UseVisualStyleBackColor = False
        '
        'LabelX85
        '
        Me.LabelX85.AutoSize = True
        Me.LabelX85.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX85.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX85.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX85.ForeColor = System.Drawing.Color.Black
        Me.LabelX85.Location = New System.Drawing.Point(15, 49)
        Me.LabelX85.Name = "LabelX85"
        Me.LabelX85.Size = New System.Drawing.Size(67, 19)
        Me.LabelX85.TabIndex = 191
        Me.LabelX85.Text = "2-1. 체중"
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
        '
        '
        '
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
        '
        '
        '
        Me.pnlI5e.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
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
        'txtH23b_1
        '
        '
        '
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
        '
        '
        '
        Me.H21bDateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.H21bDateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.H21bDateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.H21bDateTimeInput.Enabled = False
        Me.H21bDateTimeInput.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.H21bDateTimeInput.ForeColor = System.Drawing.Color.Red
        Me.H21bDateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.H21bDateTimeInput.IsPopupCalendarOpen = False
        Me.H21bDateTimeInput.Location = New System.Drawing.Point(459, 70)
        '
        '
        '
        Me.H21bDateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H21bDateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.H21bDateTimeInput.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H21bDateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.H21bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.H21bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.H21bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.H21bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H21bDateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.H21bDateTimeInput.Name = "dtiH21b_2"
        Me.H21bDateTimeInput.Size = New System.Drawing.Size(108, 22)
        Me.H21bDateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.H21bDateTimeInput.TabIndex = 4
        '
        'dtiI2b
        '
        '
        '
        '
        Me.dtiI2b.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiI2b.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtiI2b.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiI2b.Enabled = False
        Me.dtiI2b.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtiI2b.ForeColor = System.Drawing.Color.Red
        Me.dtiI2b.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtiI2b.IsPopupCalendarOpen = False
        Me.dtiI2b.Location = New System.Drawing.Point(233, 477)
        '
        '
        '
        Me.dtiI2b.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiI2b.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiI2b.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiI2b.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiI2b.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiI2b.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiI2b.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiI2b.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiI2b.MonthCalendar.TodayButtonVisible = True
        Me.dtiI2b.Name = "dtiI2b"
        Me.dtiI2b.Size = New System.Drawing.Size(102, 22)
        Me.dtiI2b.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiI2b.TabIndex = 15
        '
        'txtH21b_1
        '
        '
        '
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
        '
        '
        '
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
        Me.pnlI5d.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.pnlI5d.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlI5d.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.pnlI5d.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.pnlI5d.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pnlI5d.TabIndex = 26
        '
        'chkI5d_2
        '
        Me.chkI5d_2.AutoSize = True
        Me.chkI5d_2.BackColor = System.Drawing.Color.Transparent
        Me.chkI5d_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5d_2.Location = New System.Drawing.Point(55, 2)
        Me.chkI5d_2.Name = "chkI5d_2"
        Me.chkI5d_2.Size = New System.Drawing.Size(80, 17)
        Me.chkI5d_2.TabIndex = 118
        Me.chkI5d_2.Text = "2.발 이외"
        Me.chkI5d_2.UseVisualStyleBackColor = False
        '
        'chkI5d_1
        '
        Me.chkI5d_1.AutoSize = True
        Me.chkI5d_1.BackColor = System.Drawing.Color.Transparent
        Me.chkI5d_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5d_1.Location = New System.Drawing.Point(3, 2)
        Me.chkI5d_1.Name = "chkI5d_1"
        Me.chkI5d_1.Size = New System.Drawing.Size(50, 17)
        Me.chkI5d_1.TabIndex = 117
        Me.chkI5d_1.Text = "1.발"
        Me.chkI5d_1.UseVisualStyleBackColor = False
        '
        'LabelX89
        '
        Me.LabelX89.AutoSize = True
        Me.LabelX89.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX89.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX89.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX89.ForeColor = System.Drawing.Color.Black
        Me.LabelX89.Location = New System.Drawing.Point(15, 99)
        Me.LabelX89.Name = "LabelX89"
        Me.LabelX89.Size = New System.Drawing.Size(174, 19)
        Me.LabelX89.TabIndex = 197
        Me.LabelX89.Text = "2-2. 체중감소가 있습니까?"
        '
        'LabelX101
        '
        Me.LabelX101.AutoSize = True
        Me.LabelX101.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX101.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX101.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX101.ForeColor = System.Drawing.Color.Black
        Me.LabelX101.Location = New System.Drawing.Point(15, 508)
        Me.LabelX101.Name = "LabelX101"
        Me.LabelX101.Size = New System.Drawing.Size(386, 19)
        Me.LabelX101.TabIndex = 166
        Me.LabelX101.Text = "3. 지난1년사이의 욕창(압박성궤양) 과거력(현재의욕창은제외)"
        '
        'Group4bPanel
        '
        Me.Group4bPanel.BackColor = System.Drawing.Color.White
        Me.Group4bPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Group4bPanel.Controls.Add(Me.optH4b_5)
        Me.Group4bPanel.Controls.Add(Me.optH4b_0)
        Me.Group4bPanel.Controls.Add(Me.optH4b_4)
        Me.Group4bPanel.Controls.Add(Me.optH4b_1)
        Me.Group4bPanel.Controls.Add(Me.optH4b_3)
        Me.Group4bPanel.Controls.Add(Me.optH4b_2)
        Me.Group4bPanel.Enabled = False
        Me.Group4bPanel.Location = New System.Drawing.Point(37, 305)
        Me.Group4bPanel.Name = "pnlH4b"
        Me.Group4bPanel.Size = New System.Drawing.Size(656, 22)
        Me.Group4bPanel.TabIndex = 12
        '
        'optH4b_5
        '
        Me.optH4b_5.AutoSize = True
        Me.optH4b_5.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_5.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_5.Location = New System.Drawing.Point(541, 1)
        Me.optH4b_5.Name = "optH4b_5"
        Me.optH4b_5.Size = New System.Drawing.Size(108, 17)
        Me.optH4b_5.TabIndex = 9
        Me.optH4b_5.Text = "5. 2001ml이상"
        Me.optH4b_5.UseVisualStyleBackColor = False
        '
        'optH4b_0
        '
        Me.optH4b_0.AutoSize = True
        Me.optH4b_0.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_0.Checked = True
        Me.optH4b_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_0.Location = New System.Drawing.Point(2, 1)
        Me.optH4b_0.Name = "optH4b_0"
        Me.optH4b_0.Size = New System.Drawing.Size(66, 17)
        Me.optH4b_0.TabIndex = 3
        Me.optH4b_0.TabStop = True
        Me.optH4b_0.Text = "0. 없음"
        Me.optH4b_0.UseVisualStyleBackColor = False
        '
        'optH4b_4
        '
        Me.optH4b_4.AutoSize = True
        Me.optH4b_4.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_4.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_4.Location = New System.Drawing.Point(415, 1)
        Me.optH4b_4.Name = "optH4b_4"
        Me.optH4b_4.Size = New System.Drawing.Size(120, 17)
        Me.optH4b_4.TabIndex = 8
        Me.optH4b_4.Text = "4. 1501~2000ml"
        Me.optH4b_4.UseVisualStyleBackColor = False
        '
        'optH4b_1
        '
        Me.optH4b_1.AutoSize = True
        Me.optH4b_1.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_1.Location = New System.Drawing.Point(74, 1)
        Me.optH4b_1.Name = "optH4b_1"
        Me.optH4b_1.Size = New System.Drawing.Size(92, 17)
        Me.optH4b_1.TabIndex = 4
        Me.optH4b_1.Text = "1. 1~500ml"
        Me.optH4b_1.UseVisualStyleBackColor = False
        '
        'optH4b_3
        '
        Me.optH4b_3.AutoSize = True
        Me.optH4b_3.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_3.Location = New System.Drawing.Point(289, 1)
        Me.optH4b_3.Name = "optH4b_3"
        Me.optH4b_3.Size = New System.Drawing.Size(120, 17)
        Me.optH4b_3.TabIndex = 7
        Me.optH4b_3.Text = "3. 1001~1500ml"
        Me.optH4b_3.UseVisualStyleBackColor = False
        '
        'optH4b_2
        '
        Me.optH4b_2.AutoSize = True
        Me.optH4b_2.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_2.Location = New System.Drawing.Point(170, 1)
        Me.optH4b_2.Name = "optH4b_2"
        Me.optH4b_2.Size = New System.Drawing.Size(113, 17)
        Me.optH4b_2.TabIndex = 6
        Me.optH4b_2.Text = "2. 501~1000ml"
        Me.optH4b_2.UseVisualStyleBackColor = False
        '
        'chkI5_d
        '
        Me.chkI5_d.AutoSize = True
        Me.chkI5_d.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_d.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_d.Location = New System.Drawing.Point(37, 643)
        Me.chkI5_d.Name = "chkI5_d"
        Me.chkI5_d.Size = New System.Drawing.Size(276, 17)
        Me.chkI5_d.TabIndex = 25
        Me.chkI5_d.Text = "d. 피부궤양(욕창 및 울혈성궤양 등) 드레싱"
        Me.chkI5_d.UseVisualStyleBackColor = False
        '
        'LabelX90
        '
        Me.LabelX90.AutoSize = True
        Me.LabelX90.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX90.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX90.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX90.ForeColor = System.Drawing.Color.Black
        Me.LabelX90.Location = New System.Drawing.Point(15, 175)
        Me.LabelX90.Name = "LabelX90"
        Me.LabelX90.Size = New System.Drawing.Size(109, 19)
        Me.LabelX90.TabIndex = 199
        Me.LabelX90.Text = "3. 영양섭취 방법"
        '
        'chkI5_c
        '
        Me.chkI5_c.AutoSize = True
        Me.chkI5_c.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_c.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_c.Location = New System.Drawing.Point(373, 622)
        Me.chkI5_c.Name = "chkI5_c"
        Me.chkI5_c.Size = New System.Drawing.Size(249, 17)
        Me.chkI5_c.TabIndex = 24
        Me.chkI5_c.Text = "c. 피부문제를 해결하기 위한 영양공급"
        Me.chkI5_c.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label41.Location = New System.Drawing.Point(20, 287)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(415, 14)
        Me.Label41.TabIndex = 235
        Me.Label41.Text = "b.지난 6일 동안에 정맥 또는 경관으로 섭취한 수분량 (1일 평균)"
        '
        'LabelX102
        '
        Me.LabelX102.AutoSize = True
        Me.LabelX102.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX102.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX102.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX102.ForeColor = System.Drawing.Color.Black
        Me.LabelX102.Location = New System.Drawing.Point(15, 533)
        Me.LabelX102.Name = "LabelX102"
        Me.LabelX102.Size = New System.Drawing.Size(269, 19)
        Me.LabelX102.TabIndex = 168
        Me.LabelX102.Text = "4. 피부의 기타문제(해당 항목에 모두 체크)"
        '
        'LabelX93
        '
        Me.LabelX93.AutoSize = True
        Me.LabelX93.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX93.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX93.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX93.ForeColor = System.Drawing.Color.Black
        Me.LabelX93.Location = New System.Drawing.Point(15, 219)
        Me.LabelX93.Name = "LabelX93"
        Me.LabelX93.Size = New System.Drawing.Size(191, 19)
        Me.LabelX93.TabIndex = 204
        Me.LabelX93.Text = "4. 정맥 또는 경관을 통한 섭취"
        '
        'chkI5_b
        '
        Me.chkI5_b.AutoSize = True
        Me.chkI5_b.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_b.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_b.Location = New System.Drawing.Point(231, 622)
        Me.chkI5_b.Name = "chkI5_b"
        Me.chkI5_b.Size = New System.Drawing.Size(94, 17)
        Me.chkI5_b.TabIndex = 23
        Me.chkI5_b.Text = "b. 체위변경"
        Me.chkI5_b.UseVisualStyleBackColor = False
        '
        'pnlH4a
        '
        Me.pnlH4a.BackColor = System.Drawing.Color.White
        Me.pnlH4a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlH4a.Controls.Add(Me.optH4a_4)
        Me.pnlH4a.Controls.Add(Me.optH4a_0)
        Me.pnlH4a.Controls.Add(Me.optH4a_3)
        Me.pnlH4a.Controls.Add(Me.optH4a_1)
        Me.pnlH4a.Controls.Add(Me.optH4a_2)
        Me.pnlH4a.Enabled = False
        Me.pnlH4a.Location = New System.Drawing.Point(37, 261)
        Me.pnlH4a.Name = "pnlH4a"
        Me.pnlH4a.Size = New System.Drawing.Size(481, 22)
        Me.pnlH4a.TabIndex = 11
        '
        'optH4a_4
        '
        Me.optH4a_4.AutoSize = True
        Me.optH4a_4.BackColor = System.Drawing.Color.Transparent
        Me.optH4a_4.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4a_4.Location = New System.Drawing.Point(365, 1)
        Me.optH4a_4.Name = "optH4a_4"
        Me.optH4a_4.Size = New System.Drawing.Size(97, 17)
        Me.optH4a_4.TabIndex = 7
        Me.optH4a_4.Text = "4. 76~100%"
        Me.optH4a_4.UseVisualStyleBackColor = False
        '
        'optH4a_0
        '
        Me.optH4a_0.AutoSize = True
        Me.optH4a_0.BackColor = System.Drawing.Color.Transparent
        Me.optH4a_0.Checked = True
        Me.optH4a_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4a_0.Location = New System.Drawing.Point(3, 1)
        Me.optH4a_0.Name = "optH4a_0"
        Me.optH4a_0.Size = New System.Drawing.Size(66, 17)
        Me.optH4a_0.TabIndex = 3
        Me.optH4a_0.TabStop = True
        Me.optH4a_0.Text = "0. 없음"
        Me.optH4a_0.UseVisualStyleBackColor = False
        '
        'optH4a_3
        '
        Me.optH4a_3.AutoSize = True
        Me.optH4a_3.BackColor = System.Drawing.Color.Transparent
        Me.optH4a_3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4a_3.Location = New System.Drawing.Point(268, 1)
        Me.optH4a_3.Name = "optH4a_3"
        Me.optH4a_3.Size = New System.Drawing.Size(90, 17)
        Me.optH4a_3.TabIndex = 6
        Me.optH4a_3.Text = "3. 51~75%"
        Me.optH4a_3.UseVisualStyleBackColor = False
        '
        'optH4a_1
        '
        Me.optH4a_1.AutoSize = True
        Me.optH4a_1.BackColor = System.Drawing.Color.Transparent
        Me.optH4a_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4a_1.Location = New System.Drawing.Point(80, 1)
        Me.optH4a_1.Name = "optH4a_1"
        Me.optH4a_1.Size = New System.Drawing.Size(83, 17)
        Me.optH4a_1.TabIndex = 4
        Me.optH4a_1.Text = "1. 1~25%"
        Me.optH4a_1.UseVisualStyleBackColor = False
        '
        'optH4a_2
        '
        Me.optH4a_2.AutoSize = True
        Me.optH4a_2.BackColor = System.Drawing.Color.Transparent
        Me.optH4a_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4a_2.Location = New System.Drawing.Point(171, 1)
        Me.optH4a_2.Name = "optH4a_2"
        Me.optH4a_2.Size = New System.Drawing.Size(90, 17)
        Me.optH4a_2.TabIndex = 5
        Me.optH4a_2.Text = "2. 26~50%"
        Me.optH4a_2.UseVisualStyleBackColor = False
        '
        'chkI4_a
        '
        Me.chkI4_a.AutoSize = True
        Me.chkI4_a.BackColor = System.Drawing.Color.Transparent
        Me.chkI4_a.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI4_a.Location = New System.Drawing.Point(37, 555)
        Me.chkI4_a.Name = "chkI4_a"
        Me.chkI4_a.Size = New System.Drawing.Size(135, 17)
        Me.chkI4_a.TabIndex = 17
        Me.chkI4_a.Text = "a. 2도 이상의 화상"
        Me.chkI4_a.UseVisualStyleBackColor = False
        '
        'LabelX94
        '
        Me.LabelX94.AutoSize = True
        Me.LabelX94.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX94.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX94.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX94.ForeColor = System.Drawing.Color.Blue
        Me.LabelX94.Location = New System.Drawing.Point(208, 220)
        Me.LabelX94.Name = "LabelX94"
        Me.LabelX94.Size = New System.Drawing.Size(354, 19)
        Me.LabelX94.TabIndex = 205
        Me.LabelX94.Text = "(☞ `3. 영양섭취 방법`중 하나라도 `1. 예`인 경우만 응답)"
        '
        'chkI5_a
        '
        Me.chkI5_a.AutoSize = True
        Me.chkI5_a.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_a.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_a.Location = New System.Drawing.Point(37, 622)
        Me.chkI5_a.Name = "chkI5_a"
        Me.chkI5_a.Size = New System.Drawing.Size(197, 17)
        Me.chkI5_a.TabIndex = 22
        Me.chkI5_a.Text = "a. 압력을 줄여주는 도구 사용"
        Me.chkI5_a.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label40.Location = New System.Drawing.Point(20, 241)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(462, 14)
        Me.Label40.TabIndex = 233
        Me.Label40.Text = "a. 지난 6일 동안에 정맥 또는 경관으로 섭취한 칼로리의 비율 (1일평균)"
        '
        'chkI4_b
        '
        Me.chkI4_b.AutoSize = True
        Me.chkI4_b.BackColor = System.Drawing.Color.Transparent
        Me.chkI4_b.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI4_b.Location = New System.Drawing.Point(231, 555)
        Me.chkI4_b.Name = "chkI4_b"
        Me.chkI4_b.Size = New System.Drawing.Size(141, 17)
        Me.chkI4_b.TabIndex = 18
        Me.chkI4_b.Text = "b. 개방성 피부병변 "
        Me.chkI4_b.UseVisualStyleBackColor = False
        '
        'pnlH1
        '
        Me.pnlH1.BackColor = System.Drawing.Color.White
        Me.pnlH1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlH1.Controls.Add(Me.optH1_1)
        Me.pnlH1.Controls.Add(Me.optH1_0)
        Me.pnlH1.Location = New System.Drawing.Point(269, 20)
        Me.pnlH1.Name = "pnlH1"
        Me.pnlH1.Size = New System.Drawing.Size(153, 22)
        Me.pnlH1.TabIndex = 1
        '
        'optH1_1
        '
        Me.optH1_1.AutoSize = True
        Me.optH1_1.BackColor = System.Drawing.Color.Transparent
        Me.optH1_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH1_1.Location = New System.Drawing.Point(92, 1)
        Me.optH1_1.Name = "optH1_1"
        Me.optH1_1.Size = New System.Drawing.Size(53, 17)
        Me.optH1_1.TabIndex = 4
        Me.optH1_1.Text = "1. 예"
        Me.optH1_1.UseVisualStyleBackColor = False
        '
        'optH1_0
        '
        Me.optH1_0.AutoSize = True
        Me.optH1_0.BackColor = System.Drawing.Color.Transparent
        Me.optH1_0.Checked = True
        Me.optH1_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH1_0.Location = New System.Drawing.Point(3, 1)
        Me.optH1_0.Name = "optH1_0"
        Me.optH1_0.Size = New System.Drawing.Size(79, 17)
        Me.optH1_0.TabIndex = 3
        Me.optH1_0.TabStop = True
        Me.optH1_0.Text = "0. 아니오"
        Me.optH1_0.UseVisualStyleBackColor = False
        '
        'LabelX104
        '
        Me.LabelX104.AutoSize = True
        Me.LabelX104.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX104.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX104.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX104.ForeColor = System.Drawing.Color.Black
        Me.LabelX104.Location = New System.Drawing.Point(15, 599)
        Me.LabelX104.Name = "LabelX104"
        Me.LabelX104.Size = New System.Drawing.Size(300, 19)
        Me.LabelX104.TabIndex = 176
        Me.LabelX104.Text = "5. 피부문제에 대한 처치(해당 항목에 모두 체크)"
        '
        'pnlH3b
        '
        Me.pnlH3b.BackColor = System.Drawing.Color.White
        Me.pnlH3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlH3b.Controls.Add(Me.optH3b_1)
        Me.pnlH3b.Controls.Add(Me.optH3b_0)
        Me.pnlH3b.Location = New System.Drawing.Point(329, 196)
        Me.pnlH3b.Name = "pnlH3b"
        Me.pnlH3b.Size = New System.Drawing.Size(153, 22)
        Me.pnlH3b.TabIndex = 10
        '
        'optH3b_1
        '
        Me.optH3b_1.AutoSize = True
        Me.optH3b_1.BackColor = System.Drawing.Color.Transparent
        Me.optH3b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH3b_1.Location = New System.Drawing.Point(92, 1)
        Me.optH3b_1.Name = "optH3b_1"
        Me.optH3b_1.Size = New System.Drawing.Size(53, 17)
        Me.optH3b_1.TabIndex = 4
        Me.optH3b_1.Text = "1. 예"
        Me.optH3b_1.UseVisualStyleBackColor = False
        '
        'optH3b_0
        '
        Me.optH3b_0.AutoSize = True
        Me.optH3b_0.BackColor = System.Drawing.Color.Transparent
        Me.optH3b_0.Checked = True
        Me.optH3b_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH3b_0.Location = New System.Drawing.Point(3, 1)
        Me.optH3b_0.Name = "optH3b_0"
        Me.optH3b_0.Size = New System.Drawing.Size(79, 17)
        Me.optH3b_0.TabIndex = 3
        Me.optH3b_0.TabStop = True
        Me.optH3b_0.Text = "0. 아니오"
        Me.optH3b_0.UseVisualStyleBackColor = False
        '
        'chkI4_e
        '
        Me.chkI4_e.AutoSize = True
        Me.chkI4_e.BackColor = System.Drawing.Color.Transparent
        Me.chkI4_e.Checked = True
        Me.chkI4_e.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkI4_e.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI4_e.Location = New System.Drawing.Point(373, 576)
        Me.chkI4_e.Name = "chkI4_e"
        Me.chkI4_e.Size = New System.Drawing.Size(124, 17)
        Me.chkI4_e.TabIndex = 21
        Me.chkI4_e.Text = "e. 해당사항 없음"
        Me.chkI4_e.UseVisualStyleBackColor = False
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.White
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.optH21a_1)
        Me.Panel28.Controls.Add(Me.optH21a_0)
        Me.Panel28.Location = New System.Drawing.Point(392, 45)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(153, 22)
        Me.Panel28.TabIndex = 2
        '
        'optH21a_1
        '
        Me.optH21a_1.AutoSize = True
        Me.optH21a_1.BackColor = System.Drawing.Color.Transparent
        Me.optH21a_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH21a_1.Location = New System.Drawing.Point(92, 1)
        Me.optH21a_1.Name = "optH21a_1"
        Me.optH21a_1.Size = New System.Drawing.Size(53, 17)
        Me.optH21a_1.TabIndex = 4
        Me.optH21a_1.Text = "1. 예"
        Me.optH21a_1.UseVisualStyleBackColor = False
        '
        'optH21a_0
        '
        Me.optH21a_0.AutoSize = True
        Me.optH21a_0.BackColor = System.Drawing.Color.Transparent
        Me.optH21a_0.Checked = True
        Me.optH21a_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH21a_0.Location = New System.Drawing.Point(3, 1)
        Me.optH21a_0.Name = "optH21a_0"
        Me.optH21a_0.Size = New System.Drawing.Size(79, 17)
        Me.optH21a_0.TabIndex = 3
        Me.optH21a_0.TabStop = True
        Me.optH21a_0.Text = "0. 아니오"
        Me.optH21a_0.UseVisualStyleBackColor = False
        '
        'chkI4_d
        '
        Me.chkI4_d.AutoSize = True
        Me.chkI4_d.BackColor = System.Drawing.Color.Transparent
        Me.chkI4_d.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI4_d.Location = New System.Drawing.Point(231, 576)
        Me.chkI4_d.Name = "chkI4_d"
        Me.chkI4_d.Size = New System.Drawing.Size(98, 17)
        Me.chkI4_d.TabIndex = 20
        Me.chkI4_d.Text = "d. 발의 감염"
        Me.chkI4_d.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label39.Location = New System.Drawing.Point(126, 200)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(202, 14)
        Me.Label39.TabIndex = 231
        Me.Label39.Text = "b. 경관영양을 하고 있습니까? "
        '
        'chkI4_c
        '
        Me.chkI4_c.AutoSize = True
        Me.chkI4_c.BackColor = System.Drawing.Color.Transparent
        Me.chkI4_c.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI4_c.Location = New System.Drawing.Point(37, 576)
        Me.chkI4_c.Name = "chkI4_c"
        Me.chkI4_c.Size = New System.Drawing.Size(98, 17)
        Me.chkI4_c.TabIndex = 19
        Me.chkI4_c.Text = "c. 수술 창상"
        Me.chkI4_c.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label33.Location = New System.Drawing.Point(126, 49)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(264, 14)
        Me.Label33.TabIndex = 218
        Me.Label33.Text = "a. 환자평가표 작성기간에 체중 측정여부"
        '
        'pnlH3a
        '
        Me.pnlH3a.BackColor = System.Drawing.Color.White
        Me.pnlH3a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlH3a.Controls.Add(Me.optH3a_1)
        Me.pnlH3a.Controls.Add(Me.optH3a_0)
        Me.pnlH3a.Location = New System.Drawing.Point(329, 170)
        Me.pnlH3a.Name = "pnlH3a"
        Me.pnlH3a.Size = New System.Drawing.Size(153, 22)
        Me.pnlH3a.TabIndex = 9
        '
        'optH3a_1
        '
        Me.optH3a_1.AutoSize = True
        Me.optH3a_1.BackColor = System.Drawing.Color.Transparent
        Me.optH3a_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH3a_1.Location = New System.Drawing.Point(92, 1)
        Me.optH3a_1.Name = "optH3a_1"
        Me.optH3a_1.Size = New System.Drawing.Size(53, 17)
        Me.optH3a_1.TabIndex = 4
        Me.optH3a_1.Text = "1. 예"
        Me.optH3a_1.UseVisualStyleBackColor = False
        '
        'optH3a_0
        '
        Me.optH3a_0.AutoSize = True
        Me.optH3a_0.BackColor = System.Drawing.Color.Transparent
        Me.optH3a_0.Checked = True
        Me.optH3a_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH3a_0.Location = New System.Drawing.Point(3, 1)
        Me.optH3a_0.Name = "optH3a_0"
        Me.optH3a_0.Size = New System.Drawing.Size(79, 17)
        Me.optH3a_0.TabIndex = 3
        Me.optH3a_0.TabStop = True
        Me.optH3a_0.Text = "0. 아니오"
        Me.optH3a_0.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label34.Location = New System.Drawing.Point(348, 74)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(109, 14)
        Me.Label34.TabIndex = 220
        Me.Label34.Text = "Kg  b-2. 측정일"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label38.Location = New System.Drawing.Point(126, 174)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(197, 14)
        Me.Label38.TabIndex = 229
        Me.Label38.Text = "a. 정맥영양을 하고 있습니까?"
        '
        'pnlH22
        '
        Me.pnlH22.BackColor = System.Drawing.Color.White
        Me.pnlH22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlH22.Controls.Add(Me.optH22_2)
        Me.pnlH22.Controls.Add(Me.optH22_0)
        Me.pnlH22.Controls.Add(Me.optH22_1)
        Me.pnlH22.Location = New System.Drawing.Point(196, 96)
        Me.pnlH22.Name = "pnlH22"
        Me.pnlH22.Size = New System.Drawing.Size(254, 22)
        Me.pnlH22.TabIndex = 5
        '
        'optH22_2
        '
        Me.optH22_2.AutoSize = True
        Me.optH22_2.BackColor = System.Drawing.Color.Transparent
        Me.optH22_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH22_2.Location = New System.Drawing.Point(157, 3)
        Me.optH22_2.Name = "optH22_2"
        Me.optH22_2.Size = New System.Drawing.Size(92, 17)
        Me.optH22_2.TabIndex = 5
        Me.optH22_2.Text = "2. 확인불가"
        Me.optH22_2.UseVisualStyleBackColor = False
        '
        'optH22_0
        '
        Me.optH22_0.AutoSize = True
        Me.optH22_0.BackColor = System.Drawing.Color.Transparent
        Me.optH22_0.Checked = True
        Me.optH22_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH22_0.Location = New System.Drawing.Point(3, 2)
        Me.optH22_0.Name = "optH22_0"
        Me.optH22_0.Size = New System.Drawing.Size(79, 17)
        Me.optH22_0.TabIndex = 3
        Me.optH22_0.TabStop = True
        Me.optH22_0.Text = "0. 아니오"
        Me.optH22_0.UseVisualStyleBackColor = False
        '
        'optH22_1
        '
        Me.optH22_1.AutoSize = True
        Me.optH22_1.BackColor = System.Drawing.Color.Transparent
        Me.optH22_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH22_1.Location = New System.Drawing.Point(92, 2)
        Me.optH22_1.Name = "optH22_1"
        Me.optH22_1.Size = New System.Drawing.Size(53, 17)
        Me.optH22_1.TabIndex = 4
        Me.optH22_1.Text = "1. 예"
        Me.optH22_1.UseVisualStyleBackColor = False
        '
        'H23bDateTimeInput
        '
        '
        '
        '
        Me.H23bDateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.H23bDateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.H23bDateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
    End Sub

End Class
End Namespace
