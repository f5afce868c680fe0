Namespace dalnoRen
Partial Public Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.E3g102DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.E3g102DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.E3g102DateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g102DateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.E3g102DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.E3g102DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g102DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.E3g102DateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g102DateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.E3g102DateTimeInput.Name = "dtiE3g_10_2"
        Me.E3g102DateTimeInput.Size = New System.Drawing.Size(96, 21)
        Me.E3g102DateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E3g102DateTimeInput.TabIndex = 231
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label87.Location = New System.Drawing.Point(637, 119)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(106, 13)
        Me.Label87.TabIndex = 232
        Me.Label87.Text = "g-10-2 제거일자"
        '
        'E3g101DateTimeInput
        '
        Me.E3g101DateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.E3g101DateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g101DateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.E3g101DateTimeInput.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.E3g101DateTimeInput.ForeColor = System.Drawing.Color.Black
        Me.E3g101DateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.E3g101DateTimeInput.IsPopupCalendarOpen = False
        Me.E3g101DateTimeInput.Location = New System.Drawing.Point(540, 116)
        Me.E3g101DateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g101DateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.E3g101DateTimeInput.MonthCalendar.ClearButtonVisible = True
        Me.E3g101DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.E3g101DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g101DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.E3g101DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.E3g101DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.E3g101DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.E3g101DateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g101DateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.E3g101DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.E3g101DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g101DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.E3g101DateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g101DateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.E3g101DateTimeInput.Name = "dtiE3g_10_1"
        Me.E3g101DateTimeInput.Size = New System.Drawing.Size(96, 21)
        Me.E3g101DateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E3g101DateTimeInput.TabIndex = 229
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label88.Location = New System.Drawing.Point(434, 119)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(106, 13)
        Me.Label88.TabIndex = 230
        Me.Label88.Text = "g-10-1 삽입일자"
        '
        'E3g92DateTimeInput
        '
        Me.E3g92DateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.E3g92DateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g92DateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.E3g92DateTimeInput.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.E3g92DateTimeInput.ForeColor = System.Drawing.Color.Black
        Me.E3g92DateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.E3g92DateTimeInput.IsPopupCalendarOpen = False
        Me.E3g92DateTimeInput.Location = New System.Drawing.Point(313, 116)
        Me.E3g92DateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g92DateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.E3g92DateTimeInput.MonthCalendar.ClearButtonVisible = True
        Me.E3g92DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.E3g92DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g92DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.E3g92DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.E3g92DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.E3g92DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.E3g92DateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g92DateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.E3g92DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.E3g92DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g92DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.E3g92DateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g92DateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.E3g92DateTimeInput.Name = "dtiE3g_9_2"
        Me.E3g92DateTimeInput.Size = New System.Drawing.Size(96, 21)
        Me.E3g92DateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E3g92DateTimeInput.TabIndex = 227
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label89.Location = New System.Drawing.Point(212, 119)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(99, 13)
        Me.Label89.TabIndex = 228
        Me.Label89.Text = "g-9-2 제거일자"
        '
        'E3g91DateTimeInput
        '
        Me.E3g91DateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.E3g91DateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g91DateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.E3g91DateTimeInput.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.E3g91DateTimeInput.ForeColor = System.Drawing.Color.Black
        Me.E3g91DateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.E3g91DateTimeInput.IsPopupCalendarOpen = False
        Me.E3g91DateTimeInput.Location = New System.Drawing.Point(109, 116)
        Me.E3g91DateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g91DateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.E3g91DateTimeInput.MonthCalendar.ClearButtonVisible = True
        Me.E3g91DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.E3g91DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g91DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.E3g91DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.E3g91DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.E3g91DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.E3g91DateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g91DateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.E3g91DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.E3g91DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g91DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.E3g91DateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g91DateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.E3g91DateTimeInput.Name = "dtiE3g_9_1"
        Me.E3g91DateTimeInput.Size = New System.Drawing.Size(96, 21)
        Me.E3g91DateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E3g91DateTimeInput.TabIndex = 225
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label90.Location = New System.Drawing.Point(8, 119)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(99, 13)
        Me.Label90.TabIndex = 226
        Me.Label90.Text = "g-9-1 삽입일자"
        '
        'E3g82DateTimeInput
        '
        Me.E3g82DateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.E3g82DateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g82DateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.E3g82DateTimeInput.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.E3g82DateTimeInput.ForeColor = System.Drawing.Color.Black
        Me.E3g82DateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.E3g82DateTimeInput.IsPopupCalendarOpen = False
        Me.E3g82DateTimeInput.Location = New System.Drawing.Point(743, 89)
        Me.E3g82DateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g82DateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.E3g82DateTimeInput.MonthCalendar.ClearButtonVisible = True
        Me.E3g82DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.E3g82DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g82DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.E3g82DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.E3g82DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.E3g82DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.E3g82DateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g82DateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.E3g82DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.E3g82DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g82DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.E3g82DateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g82DateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.E3g82DateTimeInput.Name = "dtiE3g_8_2"
        Me.E3g82DateTimeInput.Size = New System.Drawing.Size(96, 21)
        Me.E3g82DateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E3g82DateTimeInput.TabIndex = 223
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label83.Location = New System.Drawing.Point(642, 92)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(99, 13)
        Me.Label83.TabIndex = 224
        Me.Label83.Text = "g-8-2 제거일자"
        '
        'E3g81DateTimeInput
        '
        Me.E3g81DateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.E3g81DateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g81DateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.E3g81DateTimeInput.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.E3g81DateTimeInput.ForeColor = System.Drawing.Color.Black
        Me.E3g81DateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.E3g81DateTimeInput.IsPopupCalendarOpen = False
        Me.E3g81DateTimeInput.Location = New System.Drawing.Point(540, 89)
        Me.E3g81DateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g81DateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.E3g81DateTimeInput.MonthCalendar.ClearButtonVisible = True
        Me.E3g81DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.E3g81DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g81DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.E3g81DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.E3g81DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.E3g81DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.E3g81DateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g81DateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.E3g81DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.E3g81DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g81DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.E3g81DateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g81DateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.E3g81DateTimeInput.Name = "dtiE3g_8_1"
        Me.E3g81DateTimeInput.Size = New System.Drawing.Size(96, 21)
        Me.E3g81DateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E3g81DateTimeInput.TabIndex = 221
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label84.Location = New System.Drawing.Point(439, 92)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(99, 13)
        Me.Label84.TabIndex = 222
        Me.Label84.Text = "g-8-1 삽입일자"
        '
        'E3g72DateTimeInput
        '
        Me.E3g72DateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.E3g72DateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g72DateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.E3g72DateTimeInput.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.E3g72DateTimeInput.ForeColor = System.Drawing.Color.Black
        Me.E3g72DateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.E3g72DateTimeInput.IsPopupCalendarOpen = False
        Me.E3g72DateTimeInput.Location = New System.Drawing.Point(313, 89)
        Me.E3g72DateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g72DateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.E3g72DateTimeInput.MonthCalendar.ClearButtonVisible = True
        Me.E3g72DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.E3g72DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g72DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.E3g72DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.E3g72DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.E3g72DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.E3g72DateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g72DateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.E3g72DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.E3g72DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g72DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.E3g72DateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g72DateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.E3g72DateTimeInput.Name = "dtiE3g_7_2"
        Me.E3g72DateTimeInput.Size = New System.Drawing.Size(96, 21)
        Me.E3g72DateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E3g72DateTimeInput.TabIndex = 219
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label85.Location = New System.Drawing.Point(212, 92)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(99, 13)
        Me.Label85.TabIndex = 220
        Me.Label85.Text = "g-7-2 제거일자"
        '
        'E3g71DateTimeInput
        '
        Me.E3g71DateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.E3g71DateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g71DateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.E3g71DateTimeInput.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.E3g71DateTimeInput.ForeColor = System.Drawing.Color.Black
        Me.E3g71DateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.E3g71DateTimeInput.IsPopupCalendarOpen = False
        Me.E3g71DateTimeInput.Location = New System.Drawing.Point(109, 89)
        Me.E3g71DateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g71DateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.E3g71DateTimeInput.MonthCalendar.ClearButtonVisible = True
        Me.E3g71DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.E3g71DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g71DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.E3g71DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.E3g71DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.E3g71DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.E3g71DateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g71DateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.E3g71DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.E3g71DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g71DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.E3g71DateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g71DateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.E3g71DateTimeInput.Name = "dtiE3g_7_1"
        Me.E3g71DateTimeInput.Size = New System.Drawing.Size(96, 21)
        Me.E3g71DateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E3g71DateTimeInput.TabIndex = 217
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label86.Location = New System.Drawing.Point(8, 92)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(99, 13)
        Me.Label86.TabIndex = 218
        Me.Label86.Text = "g-7-1 삽입일자"
        '
        'E3g62DateTimeInput
        '
        Me.E3g62DateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.E3g62DateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g62DateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.E3g62DateTimeInput.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.E3g62DateTimeInput.ForeColor = System.Drawing.Color.Black
        Me.E3g62DateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.E3g62DateTimeInput.IsPopupCalendarOpen = False
        Me.E3g62DateTimeInput.Location = New System.Drawing.Point(743, 62)
        Me.E3g62DateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g62DateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.E3g62DateTimeInput.MonthCalendar.ClearButtonVisible = True
        Me.E3g62DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.E3g62DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g62DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.E3g62DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.E3g62DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.E3g62DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.E3g62DateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g62DateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.E3g62DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.E3g62DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g62DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.E3g62DateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g62DateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.E3g62DateTimeInput.Name = "dtiE3g_6_2"
        Me.E3g62DateTimeInput.Size = New System.Drawing.Size(96, 21)
        Me.E3g62DateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E3g62DateTimeInput.TabIndex = 215
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label79.Location = New System.Drawing.Point(642, 65)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(99, 13)
        Me.Label79.TabIndex = 216
        Me.Label79.Text = "g-6-2 제거일자"
        '
        'E3g61DateTimeInput
        '
        Me.E3g61DateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.E3g61DateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g61DateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.E3g61DateTimeInput.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.E3g61DateTimeInput.ForeColor = System.Drawing.Color.Black
        Me.E3g61DateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.E3g61DateTimeInput.IsPopupCalendarOpen = False
        Me.E3g61DateTimeInput.Location = New System.Drawing.Point(540, 62)
        Me.E3g61DateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g61DateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.E3g61DateTimeInput.MonthCalendar.ClearButtonVisible = True
        Me.E3g61DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.E3g61DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g61DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.E3g61DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.E3g61DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.E3g61DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.E3g61DateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g61DateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.E3g61DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.E3g61DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g61DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.E3g61DateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g61DateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.E3g61DateTimeInput.Name = "dtiE3g_6_1"
        Me.E3g61DateTimeInput.Size = New System.Drawing.Size(96, 21)
        Me.E3g61DateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E3g61DateTimeInput.TabIndex = 213
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label80.Location = New System.Drawing.Point(439, 65)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(99, 13)
        Me.Label80.TabIndex = 214
        Me.Label80.Text = "g-6-1 삽입일자"
        '
        'E3g52DateTimeInput
        '
        Me.E3g52DateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.E3g52DateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g52DateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.E3g52DateTimeInput.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.E3g52DateTimeInput.ForeColor = System.Drawing.Color.Black
        Me.E3g52DateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.E3g52DateTimeInput.IsPopupCalendarOpen = False
        Me.E3g52DateTimeInput.Location = New System.Drawing.Point(313, 62)
        Me.E3g52DateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g52DateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.E3g52DateTimeInput.MonthCalendar.ClearButtonVisible = True
        Me.E3g52DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.E3g52DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g52DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.E3g52DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.E3g52DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.E3g52DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.E3g52DateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g52DateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.E3g52DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.E3g52DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g52DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.E3g52DateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g52DateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.E3g52DateTimeInput.Name = "dtiE3g_5_2"
        Me.E3g52DateTimeInput.Size = New System.Drawing.Size(96, 21)
        Me.E3g52DateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E3g52DateTimeInput.TabIndex = 211
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label81.Location = New System.Drawing.Point(212, 65)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(99, 13)
        Me.Label81.TabIndex = 212
        Me.Label81.Text = "g-5-2 제거일자"
        '
        'E3g51DateTimeInput
        '
        Me.E3g51DateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.E3g51DateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g51DateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.E3g51DateTimeInput.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.E3g51DateTimeInput.ForeColor = System.Drawing.Color.Black
        Me.E3g51DateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.E3g51DateTimeInput.IsPopupCalendarOpen = False
        Me.E3g51DateTimeInput.Location = New System.Drawing.Point(109, 62)
        Me.E3g51DateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g51DateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.E3g51DateTimeInput.MonthCalendar.ClearButtonVisible = True
        Me.E3g51DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.E3g51DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g51DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.E3g51DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.E3g51DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.E3g51DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.E3g51DateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g51DateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.E3g51DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.E3g51DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g51DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.E3g51DateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g51DateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.E3g51DateTimeInput.Name = "dtiE3g_5_1"
        Me.E3g51DateTimeInput.Size = New System.Drawing.Size(96, 21)
        Me.E3g51DateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E3g51DateTimeInput.TabIndex = 209
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label82.Location = New System.Drawing.Point(8, 65)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(99, 13)
        Me.Label82.TabIndex = 210
        Me.Label82.Text = "g-5-1 삽입일자"
        '
        'ExpiryDateInput4_2
        '
        Me.ExpiryDateInput4_2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ExpiryDateInput4_2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ExpiryDateInput4_2.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.ExpiryDateInput4_2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ExpiryDateInput4_2.ForeColor = System.Drawing.Color.Black
        Me.ExpiryDateInput4_2.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.ExpiryDateInput4_2.IsPopupCalendarOpen = False
        Me.ExpiryDateInput4_2.Location = New System.Drawing.Point(743, 35)
        Me.ExpiryDateInput4_2.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ExpiryDateInput4_2.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.ExpiryDateInput4_2.MonthCalendar.ClearButtonVisible = True
        Me.ExpiryDateInput4_2.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.ExpiryDateInput4_2.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.ExpiryDateInput4_2.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.ExpiryDateInput4_2.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ExpiryDateInput4_2.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpiryDateInput4_2.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.ExpiryDateInput4_2.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ExpiryDateInput4_2.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.ExpiryDateInput4_2.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpiryDateInput4_2.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.ExpiryDateInput4_2.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpiryDateInput4_2.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ExpiryDateInput4_2.MonthCalendar.TodayButtonVisible = True
        Me.ExpiryDateInput4_2.Name = "dtiE3g_4_2"
        Me.ExpiryDateInput4_2.Size = New System.Drawing.Size(96, 21)
        Me.ExpiryDateInput4_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpiryDateInput4_2.TabIndex = 207
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label75.Location = New System.Drawing.Point(642, 38)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(99, 13)
        Me.Label75.TabIndex = 208
        Me.Label75.Text = "g-4-2 제거일자"
        '
        'ExpiryDateInput4_1
        '
        Me.ExpiryDateInput4_1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ExpiryDateInput4_1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ExpiryDateInput4_1.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.ExpiryDateInput4_1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ExpiryDateInput4_1.ForeColor = System.Drawing.Color.Black
        Me.ExpiryDateInput4_1.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.ExpiryDateInput4_1.IsPopupCalendarOpen = False
        Me.ExpiryDateInput4_1.Location = New System.Drawing.Point(540, 35)
        Me.ExpiryDateInput4_1.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ExpiryDateInput4_1.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.ExpiryDateInput4_1.MonthCalendar.ClearButtonVisible = True
        Me.ExpiryDateInput4_1.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.ExpiryDateInput4_1.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.ExpiryDateInput4_1.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.ExpiryDateInput4_1.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ExpiryDateInput4_1.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpiryDateInput4_1.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.ExpiryDateInput4_1.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ExpiryDateInput4_1.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.ExpiryDateInput4_1.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpiryDateInput4_1.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.ExpiryDateInput4_1.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpiryDateInput4_1.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ExpiryDateInput4_1.MonthCalendar.TodayButtonVisible = True
        Me.ExpiryDateInput4_1.Name = "dtiE3g_4_1"
        Me.ExpiryDateInput4_1.Size = New System.Drawing.Size(96, 21)
        Me.ExpiryDateInput4_1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpiryDateInput4_1.TabIndex = 205
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label76.Location = New System.Drawing.Point(439, 38)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(99, 13)
        Me.Label76.TabIndex = 206
        Me.Label76.Text = "g-4-1 삽입일자"
        '
        'StartDateInput3_2
        '
        Me.StartDateInput3_2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.StartDateInput3_2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StartDateInput3_2.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.StartDateInput3_2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.StartDateInput3_2.ForeColor = System.Drawing.Color.Black
        Me.StartDateInput3_2.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.StartDateInput3_2.IsPopupCalendarOpen = False
        Me.StartDateInput3_2.Location = New System.Drawing.Point(313, 35)
        Me.StartDateInput3_2.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StartDateInput3_2.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.StartDateInput3_2.MonthCalendar.ClearButtonVisible = True
        Me.StartDateInput3_2.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.StartDateInput3_2.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.StartDateInput3_2.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.StartDateInput3_2.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.StartDateInput3_2.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.StartDateInput3_2.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.StartDateInput3_2.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StartDateInput3_2.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.StartDateInput3_2.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.StartDateInput3_2.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.StartDateInput3_2.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.StartDateInput3_2.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StartDateInput3_2.MonthCalendar.TodayButtonVisible = True
        Me.StartDateInput3_2.Name = "dtiE3g_3_2"
        Me.StartDateInput3_2.Size = New System.Drawing.Size(96, 21)
        Me.StartDateInput3_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.StartDateInput3_2.TabIndex = 203
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label77.Location = New System.Drawing.Point(212, 38)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(99, 13)
        Me.Label77.TabIndex = 204
        Me.Label77.Text = "g-3-2 제거일자"
        '
        'StartDateInput3_1
        '
        Me.StartDateInput3_1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.StartDateInput3_1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StartDateInput3_1.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.StartDateInput3_1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.StartDateInput3_1.ForeColor = System.Drawing.Color.Black
        Me.StartDateInput3_1.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.StartDateInput3_1.IsPopupCalendarOpen = False
        Me.StartDateInput3_1.Location = New System.Drawing.Point(109, 35)
        Me.StartDateInput3_1.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StartDateInput3_1.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.StartDateInput3_1.MonthCalendar.ClearButtonVisible = True
        Me.StartDateInput3_1.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.StartDateInput3_1.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.StartDateInput3_1.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.StartDateInput3_1.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.StartDateInput3_1.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.StartDateInput3_1.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.StartDateInput3_1.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StartDateInput3_1.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.StartDateInput3_1.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.StartDateInput3_1.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.StartDateInput3_1.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.StartDateInput3_1.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StartDateInput3_1.MonthCalendar.TodayButtonVisible = True
        Me.StartDateInput3_1.Name = "dtiE3g_3_1"
        Me.StartDateInput3_1.Size = New System.Drawing.Size(96, 21)
        Me.StartDateInput3_1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.StartDateInput3_1.TabIndex = 201
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label78.Location = New System.Drawing.Point(8, 38)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(99, 13)
        Me.Label78.TabIndex = 202
        Me.Label78.Text = "g-3-1 삽입일자"
        '
        'E3g22DateTimeInput
        '
        Me.E3g22DateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.E3g22DateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g22DateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.E3g22DateTimeInput.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.E3g22DateTimeInput.ForeColor = System.Drawing.Color.Black
        Me.E3g22DateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.E3g22DateTimeInput.IsPopupCalendarOpen = False
        Me.E3g22DateTimeInput.Location = New System.Drawing.Point(743, 8)
        Me.E3g22DateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g22DateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.E3g22DateTimeInput.MonthCalendar.ClearButtonVisible = True
        Me.E3g22DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.E3g22DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g22DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.E3g22DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.E3g22DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.E3g22DateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.E3g22DateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g22DateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.E3g22DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.E3g22DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.E3g22DateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.E3g22DateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E3g22DateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.E3g22DateTimeInput.Name = "dtiE3g_2_2"
        Me.E3g22DateTimeInput.Size = New System.Drawing.Size(96, 21)
        Me.E3g22DateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E3g22DateTimeInput.TabIndex = 199
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label73.Location = New System.Drawing.Point(642, 11)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(99, 13)
        Me.Label73.TabIndex = 200
        Me.Label73.Text = "g-2-2 제거일자"
        '
        'E3g21DateTimeInput
        '
        Me.E3g21DateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
    End Sub
End Class
End Namespace
