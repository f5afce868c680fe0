Namespace dalnoRen
Partial Class DrgForm
    Inherits DevComponents.DotNetBar.OfficeForm

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.pnlForm.Controls.Add(Me.GroupPanel3)
        Me.pnlForm.Controls.Add(Me.GroupPanel4)
        Me.pnlForm.Controls.Add(Me.LabelX19)
        Me.pnlForm.Controls.Add(Me.GroupPanel5)
        Me.pnlForm.Controls.Add(Me.picSign)
        Me.pnlForm.Controls.Add(Me.LabelX20)
        Me.pnlForm.Controls.Add(Me.lblSign)
        Me.pnlForm.Controls.Add(Me.cmb214_1)
        Me.pnlForm.Controls.Add(Me.GroupPanel16)
        Me.pnlForm.Controls.Add(Me.cmb214_2)
        Me.pnlForm.Controls.Add(Me.LabelX32)
        Me.pnlForm.Controls.Add(Me.GroupPanel6)
        Me.pnlForm.Controls.Add(Me.GroupPanel15)
        Me.pnlForm.Controls.Add(Me.LabelX21)
        Me.pnlForm.Controls.Add(Me.LabelX31)
        Me.pnlForm.Controls.Add(Me.GroupPanel7)
        Me.pnlForm.Controls.Add(Me.GroupPanel14)
        Me.pnlForm.Controls.Add(Me.cmb23_1)
        Me.pnlForm.Controls.Add(Me.LabelX30)
        Me.pnlForm.Controls.Add(Me.cmb23_2)
        Me.pnlForm.Controls.Add(Me.GroupPanel13)
        Me.pnlForm.Controls.Add(Me.LabelX23)
        Me.pnlForm.Controls.Add(Me.LabelX29)
        Me.pnlForm.Controls.Add(Me.GroupPanel8)
        Me.pnlForm.Controls.Add(Me.GroupPanel12)
        Me.pnlForm.Controls.Add(Me.LabelX24)
        Me.pnlForm.Controls.Add(Me.LabelX28)
        Me.pnlForm.Controls.Add(Me.LabelX25)
        Me.pnlForm.Controls.Add(Me.GroupPanel11)
        Me.pnlForm.Controls.Add(Me.GroupPanel9)
        Me.pnlForm.Controls.Add(Me.LabelX27)
        Me.pnlForm.Controls.Add(Me.pnl31)
        Me.pnlForm.Controls.Add(Me.LabelX26)
        Me.pnlForm.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlForm.Location = New System.Drawing.Point(0, 0)
        Me.pnlForm.Name = "pnlForm"
        Me.pnlForm.Size = New System.Drawing.Size(816, 522)
        Me.pnlForm.TabIndex = 120
        '
        'LabelX68
        '
        Me.LabelX68.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX68.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX68.Location = New System.Drawing.Point(14, 3)
        Me.LabelX68.Name = "LabelX68"
        Me.LabelX68.Size = New System.Drawing.Size(55, 21)
        Me.LabelX68.TabIndex = 50
        Me.LabelX68.Text = "수술일자"
        '
        'dtpOpYmd
        '
        Me.dtpOpYmd.AutoAdvance = True
        '
        '
        '
        Me.dtpOpYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpOpYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtpOpYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpOpYmd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtpOpYmd.IsPopupCalendarOpen = False
        Me.dtpOpYmd.Location = New System.Drawing.Point(75, 3)
        '
        '
        '
        Me.dtpOpYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpOpYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpOpYmd.MonthCalendar.ClearButtonVisible = True
        Me.dtpOpYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpOpYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpOpYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpOpYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpOpYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpOpYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpOpYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpOpYmd.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.dtpOpYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpOpYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpOpYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpOpYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpOpYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtpOpYmd.Name = "dtpOpYmd"
        Me.dtpOpYmd.Size = New System.Drawing.Size(103, 21)
        Me.dtpOpYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpOpYmd.TabIndex = 51
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(198, 3)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(55, 21)
        Me.LabelX1.TabIndex = 52
        Me.LabelX1.Text = "수술시간"
        '
        'chkNotSimya
        '
        '
        '
        '
        Me.chkNotSimya.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkNotSimya.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.chkNotSimya.Location = New System.Drawing.Point(432, 3)
        Me.chkNotSimya.Name = "chkNotSimya"
        Me.chkNotSimya.Size = New System.Drawing.Size(127, 21)
        Me.chkNotSimya.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkNotSimya.TabIndex = 117
        Me.chkNotSimya.Text = "심야가산 미적용"
        Me.chkNotSimya.TextColor = System.Drawing.Color.Blue
        '
        'dtpOpTime
        '
        Me.dtpOpTime.AutoAdvance = True
        '
        '
        '
        Me.dtpOpTime.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpOpTime.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtpOpTime.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpOpTime.CustomFormat = "HH:mm"
        Me.dtpOpTime.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtpOpTime.ForeColor = System.Drawing.Color.Red
        Me.dtpOpTime.Format = DevComponents.Editors.eDateTimePickerFormat.Custom
        Me.dtpOpTime.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtpOpTime.IsPopupCalendarOpen = False
        Me.dtpOpTime.Location = New System.Drawing.Point(259, 3)
        '
        '
        '
        Me.dtpOpTime.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpOpTime.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpOpTime.MonthCalendar.ClearButtonVisible = True
        Me.dtpOpTime.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpOpTime.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpOpTime.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpOpTime.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpOpTime.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpOpTime.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpOpTime.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpOpTime.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.dtpOpTime.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpOpTime.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpOpTime.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpOpTime.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpOpTime.MonthCalendar.TodayButtonVisible = True
        Me.dtpOpTime.Name = "dtpOpTime"
        Me.dtpOpTime.Size = New System.Drawing.Size(53, 21)
        Me.dtpOpTime.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpOpTime.TabIndex = 53
        '
        'chkNotGonghyu
        '
        '
        '
        '
        Me.chkNotGonghyu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkNotGonghyu.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.chkNotGonghyu.Location = New System.Drawing.Point(318, 3)
        Me.chkNotGonghyu.Name = "chkNotGonghyu"
        Me.chkNotGonghyu.Size = New System.Drawing.Size(127, 21)
        Me.chkNotGonghyu.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkNotGonghyu.TabIndex = 54
        Me.chkNotGonghyu.Text = "공휴가산 미적용"
        Me.chkNotGonghyu.TextColor = System.Drawing.Color.Blue
        '
        'LabelX42
        '
        Me.LabelX42.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX42.ForeColor = System.Drawing.Color.Blue
        Me.LabelX42.Location = New System.Drawing.Point(595, 3)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(75, 21)
        Me.LabelX42.TabIndex = 55
        Me.LabelX42.Text = "작성 간호사"
        '
        'txtNurse
        '
        '
        '
        '
        Me.txtNurse.Border.Class = "TextBoxBorder"
        Me.txtNurse.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNurse.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtNurse.Location = New System.Drawing.Point(676, 3)
        Me.txtNurse.Name = "txtNurse"
        Me.txtNurse.PreventEnterBeep = True
        Me.txtNurse.Size = New System.Drawing.Size(108, 21)
        Me.txtNurse.TabIndex = 56
        '
        'LabelX22
        '
        Me.LabelX22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX22.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        '
        '
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.FontBold = True
        Me.LabelX22.ForeColor = System.Drawing.Color.Blue
        Me.LabelX22.Location = New System.Drawing.Point(9, 30)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(820, 16)
        Me.LabelX22.TabIndex = 57
        Me.LabelX22.Text = "  1. 수술 전 진료의 점검 사항"
        '
        'LabelX33
        '
        Me.LabelX33.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX33.Location = New System.Drawing.Point(28, 50)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(225, 21)
        Me.LabelX33.TabIndex = 58
        Me.LabelX33.Text = "1. 수술 전 검사 시행여부 및 마취종류"
        '
        'pnlB1
        '
        Me.pnlB1.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlB1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.pnlB1.Controls.Add(Me.opt11_1)
        Me.pnlB1.Controls.Add(Me.opt11_0)
        Me.pnlB1.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlB1.Location = New System.Drawing.Point(259, 50)
        Me.pnlB1.Name = "pnlB1"
        Me.pnlB1.Size = New System.Drawing.Size(132, 21)
        '
        '
        '
        Me.pnlB1.Style.BackColor = System.Drawing.Color.White
        Me.pnlB1.Style.BackColor2 = System.Drawing.Color.White
        Me.pnlB1.Style.BackColorGradientAngle = 90
        Me.pnlB1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlB1.Style.BorderBottomWidth = 1
        Me.pnlB1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlB1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlB1.Style.BorderLeftWidth = 1
        Me.pnlB1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlB1.Style.BorderRightWidth = 1
        Me.pnlB1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlB1.Style.BorderTopWidth = 1
        Me.pnlB1.Style.CornerDiameter = 4
        Me.pnlB1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnlB1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.pnlB1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlB1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.pnlB1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.pnlB1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pnlB1.TabIndex = 59
        '
        'opt11_1
        '
        Me.opt11_1.AutoSize = True
        Me.opt11_1.BackColor = System.Drawing.Color.Transparent
        Me.opt11_1.Location = New System.Drawing.Point(78, 0)
        Me.opt11_1.Name = "opt11_1"
        Me.opt11_1.Size = New System.Drawing.Size(47, 16)
        Me.opt11_1.TabIndex = 4
        Me.opt11_1.Text = "시행"
        Me.opt11_1.UseVisualStyleBackColor = False
        '
        'opt11_0
        '
        Me.opt11_0.AutoSize = True
        Me.opt11_0.BackColor = System.Drawing.Color.Transparent
        Me.opt11_0.Checked = True
        Me.opt11_0.Location = New System.Drawing.Point(3, 0)
        Me.opt11_0.Name = "opt11_0"
        Me.opt11_0.Size = New System.Drawing.Size(59, 16)
        Me.opt11_0.TabIndex = 3
        Me.opt11_0.TabStop = True
        Me.opt11_0.Text = "미시행"
        Me.opt11_0.UseVisualStyleBackColor = False
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.opt111_3)
        Me.GroupPanel1.Controls.Add(Me.opt111_2)
        Me.GroupPanel1.Controls.Add(Me.opt111_1)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(50, 74)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(549, 21)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 60
        '
        'opt111_3
        '
        Me.opt111_3.AutoSize = True
        Me.opt111_3.BackColor = System.Drawing.Color.Transparent
        Me.opt111_3.Location = New System.Drawing.Point(439, 0)
        Me.opt111_3.Name = "opt111_3"
        Me.opt111_3.Size = New System.Drawing.Size(101, 16)
        Me.opt111_3.TabIndex = 5
        Me.opt111_3.Text = "3. 국소마취 전"
        Me.opt111_3.UseVisualStyleBackColor = False
        '
        'opt111_2
        '
        Me.opt111_2.AutoSize = True
        Me.opt111_2.BackColor = System.Drawing.Color.Transparent
        Me.opt111_2.Location = New System.Drawing.Point(130, 0)
        Me.opt111_2.Name = "opt111_2"
        Me.opt111_2.Size = New System.Drawing.Size(283, 16)
        Me.opt111_2.TabIndex = 4
        Me.opt111_2.Text = "2. 부위마취(척추마취 및 기타 부위마취 포함) 전"
        Me.opt111_2.UseVisualStyleBackColor = False
        '
        'opt111_1
        '
        Me.opt111_1.AutoSize = True
        Me.opt111_1.BackColor = System.Drawing.Color.Transparent
        Me.opt111_1.Checked = True
        Me.opt111_1.Location = New System.Drawing.Point(3, 0)
        Me.opt111_1.Name = "opt111_1"
        Me.opt111_1.Size = New System.Drawing.Size(101, 16)
        Me.opt111_1.TabIndex = 3
        Me.opt111_1.TabStop = True
        Me.opt111_1.Text = "1. 전신마취 전"
        Me.opt111_1.UseVisualStyleBackColor = False
        '
        'LabelX13
        '
        Me.LabelX13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX13.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        '
        '
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.FontBold = True
        Me.LabelX13.ForeColor = System.Drawing.Color.Blue
        Me.LabelX13.Location = New System.Drawing.Point(9, 100)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(820, 16)
        Me.LabelX13.TabIndex = 61
        Me.LabelX13.Text = "  2. 입원 중 진료의 점검 사항"
        '
        'LabelX14
        '
        Me.LabelX14.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX14.Location = New System.Drawing.Point(28, 119)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(160, 21)
        Me.LabelX14.TabIndex = 62
        Me.LabelX14.Text = "1. 입원 중 일어난 사고"
        '
        'LabelX15
        '
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX15.Location = New System.Drawing.Point(50, 138)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(244, 21)
        Me.LabelX15.TabIndex = 63
        Me.LabelX15.Text = "1) 불의의 병원 내 물리적 사고(낙상 등)"
        '
        'LabelX17
        '
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX17.Location = New System.Drawing.Point(50, 160)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(244, 21)
        Me.LabelX17.TabIndex = 64
        Me.LabelX17.Text = "2) 수혈사고"
        '
        'LabelX18
        '
        Me.LabelX18.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX18.Location = New System.Drawing.Point(50, 182)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(244, 21)
        Me.LabelX18.TabIndex = 65
        Me.LabelX18.Text = "3) 투약사고"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.opt211_1)
        Me.GroupPanel2.Controls.Add(Me.opt211_0)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(300, 138)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(123, 21)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 66
        '
        'opt211_1
        '
        Me.opt211_1.AutoSize = True
        Me.opt211_1.BackColor = System.Drawing.Color.Transparent
        Me.opt211_1.Location = New System.Drawing.Point(66, 0)
        Me.opt211_1.Name = "opt211_1"
        Me.opt211_1.Size = New System.Drawing.Size(47, 16)
        Me.opt211_1.TabIndex = 4
        Me.opt211_1.Text = "있음"
        Me.opt211_1.UseVisualStyleBackColor = False
        '
        'opt211_0
        '
        Me.opt211_0.AutoSize = True
        Me.opt211_0.BackColor = System.Drawing.Color.Transparent
        Me.opt211_0.Checked = True
        Me.opt211_0.Location = New System.Drawing.Point(3, 0)
        Me.opt211_0.Name = "opt211_0"
        Me.opt211_0.Size = New System.Drawing.Size(47, 16)
        Me.opt211_0.TabIndex = 3
        Me.opt211_0.TabStop = True
        Me.opt211_0.Text = "없음"
        Me.opt211_0.UseVisualStyleBackColor = False
        '
        'GroupPanel3
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.opt212_1)
        Me.GroupPanel3.Controls.Add(Me.opt212_0)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Location = New System.Drawing.Point(300, 160)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(123, 21)
        '
        '
        '
        Me.GroupPanel3.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel3.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 67
        '
        'opt212_1
        '
        Me.opt212_1.AutoSize = True
        Me.opt212_1.BackColor = System.Drawing.Color.Transparent
        Me.opt212_1.Location = New System.Drawing.Point(66, 0)
        Me.opt212_1.Name = "opt212_1"
        Me.opt212_1.Size = New System.Drawing.Size(47, 16)
        Me.opt212_1.TabIndex = 4
        Me.opt212_1.Text = "있음"
        Me.opt212_1.UseVisualStyleBackColor = False
        '
        'opt212_0
        '
        Me.opt212_0.AutoSize = True
        Me.opt212_0.BackColor = System.Drawing.Color.Transparent
        Me.opt212_0.Checked = True
        Me.opt212_0.Location = New System.Drawing.Point(3, 0)
        Me.opt212_0.Name = "opt212_0"
        Me.opt212_0.Size = New System.Drawing.Size(47, 16)
        Me.opt212_0.TabIndex = 3
        Me.opt212_0.TabStop = True
        Me.opt212_0.Text = "없음"
        Me.opt212_0.UseVisualStyleBackColor = False
        '
        'GroupPanel4
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.opt213_1)
        Me.GroupPanel4.Controls.Add(Me.opt213_0)
        Me.GroupPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel4.Location = New System.Drawing.Point(300, 182)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(123, 21)
        '
        '
        '
        Me.GroupPanel4.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel4.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 68
        '
        'opt213_1
        '
        Me.opt213_1.AutoSize = True
        Me.opt213_1.BackColor = System.Drawing.Color.Transparent
        Me.opt213_1.Location = New System.Drawing.Point(66, 0)
        Me.opt213_1.Name = "opt213_1"
        Me.opt213_1.Size = New System.Drawing.Size(47, 16)
        Me.opt213_1.TabIndex = 4
        Me.opt213_1.Text = "있음"
        Me.opt213_1.UseVisualStyleBackColor = False
        '
        'opt213_0
        '
        Me.opt213_0.AutoSize = True
        Me.opt213_0.BackColor = System.Drawing.Color.Transparent
        Me.opt213_0.Checked = True
        Me.opt213_0.Location = New System.Drawing.Point(3, 0)
        Me.opt213_0.Name = "opt213_0"
        Me.opt213_0.Size = New System.Drawing.Size(47, 16)
        Me.opt213_0.TabIndex = 3
        Me.opt213_0.TabStop = True
        Me.opt213_0.Text = "없음"
        Me.opt213_0.UseVisualStyleBackColor = False
        '
        'LabelX19
        '
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX19.Location = New System.Drawing.Point(50, 204)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(244, 21)
        Me.LabelX19.TabIndex = 69
        Me.LabelX19.Text = "4) 마취사고"
        '
        'GroupPanel5
        '
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.opt214_1)
        Me.GroupPanel5.Controls.Add(Me.opt214_0)
        Me.GroupPanel5.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel5.Location = New System.Drawing.Point(300, 204)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(123, 21)
        '
        '
        '
        Me.GroupPanel5.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel5.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 70
        '
        'opt214_1
        '
        Me.opt214_1.AutoSize = True
        Me.opt214_1.BackColor = System.Drawing.Color.Transparent
        Me.opt214_1.Location = New System.Drawing.Point(66, 0)
        Me.opt214_1.Name = "opt214_1"
        Me.opt214_1.Size = New System.Drawing.Size(47, 16)
        Me.opt214_1.TabIndex = 4
        Me.opt214_1.Text = "있음"
        Me.opt214_1.UseVisualStyleBackColor = False
        '
        'opt214_0
        '
        Me.opt214_0.AutoSize = True
        Me.opt214_0.BackColor = System.Drawing.Color.Transparent
        Me.opt214_0.Checked = True
        Me.opt214_0.Location = New System.Drawing.Point(3, 0)
        Me.opt214_0.Name = "opt214_0"
        Me.opt214_0.Size = New System.Drawing.Size(47, 16)
        Me.opt214_0.TabIndex = 3
        Me.opt214_0.TabStop = True
        Me.opt214_0.Text = "없음"
        Me.opt214_0.UseVisualStyleBackColor = False
        '
        'picSign
        '
        Me.picSign.BackColor = System.Drawing.Color.White
        Me.picSign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSign.Location = New System.Drawing.Point(684, 430)
        Me.picSign.Name = "picSign"
        Me.picSign.Size = New System.Drawing.Size(93, 86)
        Me.picSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSign.TabIndex = 99
        Me.picSign.TabStop = False
        Me.picSign.Visible = False
        '
        'LabelX20
        '
        Me.LabelX20.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX20.Location = New System.Drawing.Point(28, 226)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(160, 21)
        Me.LabelX20.TabIndex = 71
        Me.LabelX20.Text = "2. 감염증"
        '
        'lblSign
        '
        Me.lblSign.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblSign.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSign.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSign.ForeColor = System.Drawing.Color.Blue
        Me.lblSign.Location = New System.Drawing.Point(603, 430)
        Me.lblSign.Name = "lblSign"
        Me.lblSign.Size = New System.Drawing.Size(75, 21)
        Me.lblSign.TabIndex = 98
        Me.lblSign.Text = "간호사 사인"
        Me.lblSign.Visible = False
        '
        'cmb214_1
        '
        Me.cmb214_1.DisplayMember = "Text"
        Me.cmb214_1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb214_1.Enabled = False
        Me.cmb214_1.FormattingEnabled = True
        Me.cmb214_1.ItemHeight = 16
        Me.cmb214_1.Location = New System.Drawing.Point(429, 204)
        Me.cmb214_1.Name = "cmb214_1"
        Me.cmb214_1.Size = New System.Drawing.Size(166, 22)
        Me.cmb214_1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmb214_1.TabIndex = 72
        '
        'GroupPanel16
        '
        Me.GroupPanel16.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel16.Controls.Add(Me.opt326_1)
        Me.GroupPanel16.Controls.Add(Me.opt326_0)
        Me.GroupPanel16.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel16.Location = New System.Drawing.Point(300, 493)
        Me.GroupPanel16.Name = "GroupPanel16"
        Me.GroupPanel16.Size = New System.Drawing.Size(123, 21)
        '
        '
        '
        Me.GroupPanel16.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel16.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel16.Style.BackColorGradientAngle = 90
        Me.GroupPanel16.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel16.Style.BorderBottomWidth = 1
        Me.GroupPanel16.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel16.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel16.Style.BorderLeftWidth = 1
        Me.GroupPanel16.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel16.Style.BorderRightWidth = 1
        Me.GroupPanel16.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel16.Style.BorderTopWidth = 1
        Me.GroupPanel16.Style.CornerDiameter = 4
        Me.GroupPanel16.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel16.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel16.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel16.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel16.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel16.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel16.TabIndex = 97
        '
        'opt326_1
        '
        Me.opt326_1.AutoSize = True
        Me.opt326_1.BackColor = System.Drawing.Color.Transparent
        Me.opt326_1.Location = New System.Drawing.Point(66, 0)
        Me.opt326_1.Name = "opt326_1"
        Me.opt326_1.Size = New System.Drawing.Size(47, 16)
        Me.opt326_1.TabIndex = 4
        Me.opt326_1.Text = "있음"
        Me.opt326_1.UseVisualStyleBackColor = False
        '
        'opt326_0
        '
        Me.opt326_0.AutoSize = True
        Me.opt326_0.BackColor = System.Drawing.Color.Transparent
        Me.opt326_0.Checked = True
        Me.opt326_0.Location = New System.Drawing.Point(3, 0)
        Me.opt326_0.Name = "opt326_0"
        Me.opt326_0.Size = New System.Drawing.Size(47, 16)
        Me.opt326_0.TabIndex = 3
        Me.opt326_0.TabStop = True
        Me.opt326_0.Text = "없음"
        Me.opt326_0.UseVisualStyleBackColor = False
        '
        'cmb214_2
        '
        Me.cmb214_2.DisplayMember = "Text"
        Me.cmb214_2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb214_2.Enabled = False
        Me.cmb214_2.FormattingEnabled = True
        Me.cmb214_2.ItemHeight = 16
        Me.cmb214_2.Location = New System.Drawing.Point(601, 204)
        Me.cmb214_2.Name = "cmb214_2"
        Me.cmb214_2.Size = New System.Drawing.Size(183, 22)
        Me.cmb214_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmb214_2.TabIndex = 73
        '
        'LabelX32
        '
        Me.LabelX32.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX32.Location = New System.Drawing.Point(50, 493)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(244, 21)
        Me.LabelX32.TabIndex = 96
        Me.LabelX32.Text = "6) 수술부위감염"
        '
        'GroupPanel6
        '
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.opt22_1)
        Me.GroupPanel6.Controls.Add(Me.opt22_0)
        Me.GroupPanel6.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel6.Location = New System.Drawing.Point(300, 226)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(123, 21)
        '
        '
        '
        Me.GroupPanel6.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel6.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel6.Style.BackColorGradientAngle = 90
        Me.GroupPanel6.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderBottomWidth = 1
        Me.GroupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel6.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderLeftWidth = 1
        Me.GroupPanel6.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderRightWidth = 1
        Me.GroupPanel6.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderTopWidth = 1
        Me.GroupPanel6.Style.CornerDiameter = 4
        Me.GroupPanel6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel6.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel6.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.TabIndex = 74
        '
        'opt22_1
        '
        Me.opt22_1.AutoSize = True
        Me.opt22_1.BackColor = System.Drawing.Color.Transparent
        Me.opt22_1.Location = New System.Drawing.Point(66, 0)
        Me.opt22_1.Name = "opt22_1"
        Me.opt22_1.Size = New System.Drawing.Size(47, 16)
        Me.opt22_1.TabIndex = 4
        Me.opt22_1.Text = "있음"
        Me.opt22_1.UseVisualStyleBackColor = False
        '
        'opt22_0
        '
        Me.opt22_0.AutoSize = True
        Me.opt22_0.BackColor = System.Drawing.Color.Transparent
        Me.opt22_0.Checked = True
        Me.opt22_0.Location = New System.Drawing.Point(3, 0)
        Me.opt22_0.Name = "opt22_0"
        Me.opt22_0.Size = New System.Drawing.Size(47, 16)
        Me.opt22_0.TabIndex = 3
        Me.opt22_0.TabStop = True
        Me.opt22_0.Text = "없음"
        Me.opt22_0.UseVisualStyleBackColor = False
        '
        'GroupPanel15
        '
        Me.GroupPanel15.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel15.Controls.Add(Me.opt325_1)
        Me.GroupPanel15.Controls.Add(Me.opt325_0)
        Me.GroupPanel15.DisabledBackColor = System.Drawing.Color.Empty
    End Sub

End Class
End Namespace
