Namespace dalnoRen
Partial Class 환자평가표091
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'SectionF1DateInput2
        '
        '
        '
        '
        Me.SectionF1DateInput2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionF1DateInput2.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.SectionF1DateInput2.Enabled = False
        Me.SectionF1DateInput2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionF1DateInput2.ForeColor = System.Drawing.Color.Red
        Me.SectionF1DateInput2.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.SectionF1DateInput2.IsPopupCalendarOpen = False
        Me.SectionF1DateInput2.Location = New System.Drawing.Point(479, 124)
        '
        '
        '
        Me.SectionF1DateInput2.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionF1DateInput2.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.SectionF1DateInput2.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionF1DateInput2.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.SectionF1DateInput2.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.SectionF1DateInput2.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.SectionF1DateInput2.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.SectionF1DateInput2.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionF1DateInput2.MonthCalendar.TodayButtonVisible = True
        Me.SectionF1DateInput2.Name = "dtiF1a2b_2"
        Me.SectionF1DateInput2.Size = New System.Drawing.Size(102, 22)
        Me.SectionF1DateInput2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SectionF1DateInput2.TabIndex = 7
        '
        'F2OptionH
        '
        Me.F2OptionH.AutoSize = True
        Me.F2OptionH.BackColor = System.Drawing.Color.Transparent
        Me.F2OptionH.Checked = True
        Me.F2OptionH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.F2OptionH.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.F2OptionH.Location = New System.Drawing.Point(27, 377)
        Me.F2OptionH.Name = "chkF2_h"
        Me.F2OptionH.Size = New System.Drawing.Size(124, 17)
        Me.F2OptionH.TabIndex = 42
        Me.F2OptionH.Text = "h. 해당사항 없음"
        Me.F2OptionH.UseVisualStyleBackColor = False
        '
        'F1CheckBoxB
        '
        Me.F1CheckBoxB.AutoSize = True
        Me.F1CheckBoxB.BackColor = System.Drawing.Color.Transparent
        Me.F1CheckBoxB.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.F1CheckBoxB.Location = New System.Drawing.Point(27, 149)
        Me.F1CheckBoxB.Name = "chkF1_b"
        Me.F1CheckBoxB.Size = New System.Drawing.Size(81, 17)
        Me.F1CheckBoxB.TabIndex = 8
        Me.F1CheckBoxB.Text = "b. 고혈압"
        Me.F1CheckBoxB.UseVisualStyleBackColor = False
        '
        'F1OptionJ
        '
        Me.F1OptionJ.AutoSize = True
        Me.F1OptionJ.BackColor = System.Drawing.Color.Transparent
        Me.F1OptionJ.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.F1OptionJ.Location = New System.Drawing.Point(135, 168)
        Me.F1OptionJ.Name = "chkF1_j"
        Me.F1OptionJ.Size = New System.Drawing.Size(123, 17)
        Me.F1OptionJ.TabIndex = 16
        Me.F1OptionJ.Text = "j. 파킨슨병(G20)"
        Me.F1OptionJ.UseVisualStyleBackColor = False
        '
        'F1CheckBoxC
        '
        Me.F1CheckBoxC.AutoSize = True
        Me.F1CheckBoxC.BackColor = System.Drawing.Color.Transparent
        Me.F1CheckBoxC.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.F1CheckBoxC.Location = New System.Drawing.Point(135, 149)
        Me.F1CheckBoxC.Name = "chkF1_c"
        Me.F1CheckBoxC.Size = New System.Drawing.Size(94, 17)
        Me.F1CheckBoxC.TabIndex = 9
        Me.F1CheckBoxC.Text = "c. 요로감염"
        Me.F1CheckBoxC.UseVisualStyleBackColor = False
        '
        'F1OptionI
        '
        Me.F1OptionI.AutoSize = True
        Me.F1OptionI.BackColor = System.Drawing.Color.Transparent
        Me.F1OptionI.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.F1OptionI.Location = New System.Drawing.Point(27, 168)
        Me.F1OptionI.Name = "chkF1_i"
        Me.F1OptionI.Size = New System.Drawing.Size(102, 17)
        Me.F1OptionI.TabIndex = 15
        Me.F1OptionI.Text = "i. 뇌혈관질환"
        Me.F1OptionI.UseVisualStyleBackColor = False
        '
        'F1CheckBoxD
        '
        Me.F1CheckBoxD.AutoSize = True
        Me.F1CheckBoxD.BackColor = System.Drawing.Color.Transparent
        Me.F1CheckBoxD.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.F1CheckBoxD.Location = New System.Drawing.Point(264, 149)
        Me.F1CheckBoxD.Name = "chkF1_d"
        Me.F1CheckBoxD.Size = New System.Drawing.Size(120, 17)
        Me.F1CheckBoxD.TabIndex = 10
        Me.F1CheckBoxD.Text = "d. 말초혈관질환"
        Me.F1CheckBoxD.UseVisualStyleBackColor = False
        '
        'F1CheckBoxE
        '
        Me.F1CheckBoxE.AutoSize = True
        Me.F1CheckBoxE.BackColor = System.Drawing.Color.Transparent
        Me.F1CheckBoxE.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.F1CheckBoxE.Location = New System.Drawing.Point(423, 149)
        Me.F1CheckBoxE.Name = "chkF1_e"
        Me.F1CheckBoxE.Size = New System.Drawing.Size(94, 17)
        Me.F1CheckBoxE.TabIndex = 11
        Me.F1CheckBoxE.Text = "e. 하지마비"
        Me.F1CheckBoxE.UseVisualStyleBackColor = False
        '
        'F1OptionG
        '
        Me.F1OptionG.AutoSize = True
        Me.F1OptionG.BackColor = System.Drawing.Color.Transparent
        Me.F1OptionG.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.F1OptionG.Location = New System.Drawing.Point(614, 149)
        Me.F1OptionG.Name = "chkF1_g"
        Me.F1OptionG.Size = New System.Drawing.Size(81, 17)
        Me.F1OptionG.TabIndex = 13
        Me.F1OptionG.Text = "g. 편마비"
        Me.F1OptionG.UseVisualStyleBackColor = False
        '
        'F1OptionF
        '
        Me.F1OptionF.AutoSize = True
        Me.F1OptionF.BackColor = System.Drawing.Color.Transparent
        Me.F1OptionF.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.F1OptionF.Location = New System.Drawing.Point(523, 149)
        Me.F1OptionF.Name = "chkF1_f"
        Me.F1OptionF.Size = New System.Drawing.Size(89, 17)
        Me.F1OptionF.TabIndex = 12
        Me.F1OptionF.Text = "f. 사지마비"
        Me.F1OptionF.UseVisualStyleBackColor = False
        '
        'tabiFG
        '
        Me.tabiFG.AttachedControl = Me.pnlMain_FG
        Me.tabiFG.Name = "tabiFG"
        Me.tabiFG.Text = "F.질병/G.건강"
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
        Me.pnlMain_A.Controls.Add(Me.pnlA13)
        Me.pnlMain_A.Controls.Add(Me.pnlA12b)
        Me.pnlMain_A.Controls.Add(Me.txtysmyung)
        Me.pnlMain_A.Controls.Add(Me.txtyscode)
        Me.pnlMain_A.Controls.Add(Me.lblDoctorSign)
        Me.pnlMain_A.Controls.Add(Me.picDoctorSign)
        Me.pnlMain_A.Controls.Add(Me.txtDoctor)
        Me.pnlMain_A.Controls.Add(Me.LabelX8)
        Me.pnlMain_A.Controls.Add(Me.LabelX6)
        Me.pnlMain_A.Controls.Add(Me.LabelX5)
        Me.pnlMain_A.Controls.Add(Me.pnlA11)
        Me.pnlMain_A.Controls.Add(Me.LabelX4)
        Me.pnlMain_A.Controls.Add(Me.Label2)
        Me.pnlMain_A.Controls.Add(Me.pnlA12a)
        Me.pnlMain_A.Controls.Add(Me.Label1)
        Me.pnlMain_A.Controls.Add(Me.LabelX3)
        Me.pnlMain_A.Controls.Add(Me.pnlA8)
        Me.pnlMain_A.Controls.Add(Me.pnlA7)
        Me.pnlMain_A.Controls.Add(Me.LabelX2)
        Me.pnlMain_A.Controls.Add(Me.A5Panel)
        Me.pnlMain_A.Controls.Add(Me.LabelX22)
        Me.pnlMain_A.Controls.Add(Me.LabelX1)
        Me.pnlMain_A.Controls.Add(Me.picNurseSign)
        Me.pnlMain_A.Controls.Add(Me.txtNurse)
        Me.pnlMain_A.Controls.Add(Me.lblSign0)
        Me.pnlMain_A.Controls.Add(Me.LabelX42)
        Me.pnlMain_A.Controls.Add(Me.txtChamgo)
        Me.pnlMain_A.Controls.Add(Me.LabelX41)
        Me.pnlMain_A.Controls.Add(Me.LabelX38)
        Me.pnlMain_A.Controls.Add(Me.LabelX35)
        Me.pnlMain_A.Controls.Add(Me.LabelX34)
        Me.pnlMain_A.Controls.Add(Me.LabelX33)
        Me.pnlMain_A.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMain_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain_A.Location = New System.Drawing.Point(0, 26)
        Me.pnlMain_A.Name = "pnlMain_A"
        Me.pnlMain_A.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMain_A.Size = New System.Drawing.Size(816, 725)
        '
        '
        '
        Me.pnlMain_A.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlMain_A.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlMain_A.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pnlMain_A.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnlMain_A.Style.GradientAngle = 90
        Me.pnlMain_A.TabIndex = 8
        Me.pnlMain_A.TabItem = Me.tabiA
        '
        'btnEraseNur
        '
        Me.btnEraseNur.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEraseNur.BackColor = System.Drawing.Color.Transparent
        Me.btnEraseNur.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnEraseNur.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEraseNur.Location = New System.Drawing.Point(609, 669)
        Me.btnEraseNur.Name = "btnEraseNur"
        Me.btnEraseNur.Size = New System.Drawing.Size(45, 44)
        Me.btnEraseNur.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnEraseNur.Symbol = ChrW(&HF0D0)
        Me.btnEraseNur.SymbolSize = 13.0!
        Me.btnEraseNur.TabIndex = 239
        Me.btnEraseNur.Text = "지우기"
        Me.btnEraseNur.Visible = False
        '
        'btnEraseDoc
        '
        Me.btnEraseDoc.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEraseDoc.BackColor = System.Drawing.Color.Transparent
        Me.btnEraseDoc.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnEraseDoc.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEraseDoc.Location = New System.Drawing.Point(467, 669)
        Me.btnEraseDoc.Name = "btnEraseDoc"
        Me.btnEraseDoc.Size = New System.Drawing.Size(45, 44)
        Me.btnEraseDoc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnEraseDoc.Symbol = ChrW(&HF0D0)
        Me.btnEraseDoc.SymbolSize = 13.0!
        Me.btnEraseDoc.TabIndex = 238
        Me.btnEraseDoc.Text = "지우기"
        Me.btnEraseDoc.Visible = False
        '
        'LabelX7
        '
        Me.LabelX7.AutoSize = True
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.Black
        Me.LabelX7.Location = New System.Drawing.Point(14, 184)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(51, 19)
        Me.LabelX7.TabIndex = 237
        Me.LabelX7.Text = "9. 혈압"
        '
        'btnA9
        '
        Me.btnA9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnA9.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnA9.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnA9.Location = New System.Drawing.Point(68, 182)
        Me.btnA9.Name = "btnA9"
        Me.btnA9.Size = New System.Drawing.Size(25, 23)
        Me.btnA9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnA9.Symbol = ChrW(&HF002)
        Me.btnA9.SymbolSize = 13.0!
        Me.btnA9.TabIndex = 236
        Me.btnA9.TabStop = False
        Me.btnA9.Tag = "Select"
        Me.btnA9.TextColor = System.Drawing.Color.White
        '
        'txtA9L
        '
        '
        '
        '
        Me.txtA9L.Border.Class = "TextBoxBorder"
        Me.txtA9L.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtA9L.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtA9L.ForeColor = System.Drawing.Color.Red
        Me.txtA9L.Location = New System.Drawing.Point(262, 181)
        Me.txtA9L.MaxLength = 3
        Me.txtA9L.Name = "txtA9L"
        Me.txtA9L.PreventEnterBeep = True
        Me.txtA9L.Size = New System.Drawing.Size(40, 22)
        Me.txtA9L.TabIndex = 5
        Me.txtA9L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtA9L.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'txtA9H
        '
        '
        '
        '
        Me.txtA9H.Border.Class = "TextBoxBorder"
        Me.txtA9H.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtA9H.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtA9H.ForeColor = System.Drawing.Color.Red
        Me.txtA9H.Location = New System.Drawing.Point(169, 181)
        Me.txtA9H.MaxLength = 3
        Me.txtA9H.Name = "txtA9H"
        Me.txtA9H.PreventEnterBeep = True
        Me.txtA9H.Size = New System.Drawing.Size(40, 22)
        Me.txtA9H.TabIndex = 4
        Me.txtA9H.Tag = ""
        Me.txtA9H.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtA9H.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'pnlA10
        '
        Me.pnlA10.BackColor = System.Drawing.Color.Transparent
        Me.pnlA10.Controls.Add(Me.pnlA10d)
        Me.pnlA10.Controls.Add(Me.pnlA10c)
        Me.pnlA10.Controls.Add(Me.pnlA10b)
        Me.pnlA10.Controls.Add(Me.pnlA10a)
        Me.pnlA10.Controls.Add(Me.Label57)
        Me.pnlA10.Controls.Add(Me.Label56)
        Me.pnlA10.Controls.Add(Me.Label55)
        Me.pnlA10.Controls.Add(Me.Label54)
        Me.pnlA10.Enabled = False
        Me.pnlA10.Location = New System.Drawing.Point(22, 230)
        Me.pnlA10.Name = "pnlA10"
        Me.pnlA10.Size = New System.Drawing.Size(789, 45)
        Me.pnlA10.TabIndex = 6
        '
        'pnlA10d
        '
        Me.pnlA10d.BackColor = System.Drawing.Color.White
        Me.pnlA10d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA10d.Controls.Add(Me.optA10d_0)
        Me.pnlA10d.Controls.Add(Me.optA10d_1)
        Me.pnlA10d.Location = New System.Drawing.Point(627, 23)
        Me.pnlA10d.Name = "pnlA10d"
        Me.pnlA10d.Size = New System.Drawing.Size(153, 21)
        Me.pnlA10d.TabIndex = 9
        '
        'optA10d_0
        '
        Me.optA10d_0.AutoSize = True
        Me.optA10d_0.BackColor = System.Drawing.Color.Transparent
        Me.optA10d_0.Checked = True
        Me.optA10d_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA10d_0.Location = New System.Drawing.Point(3, 0)
        Me.optA10d_0.Name = "optA10d_0"
        Me.optA10d_0.Size = New System.Drawing.Size(85, 18)
        Me.optA10d_0.TabIndex = 5
        Me.optA10d_0.TabStop = True
        Me.optA10d_0.Text = "0. 아니오"
        Me.optA10d_0.UseVisualStyleBackColor = False
        '
        'optA10d_1
        '
        Me.optA10d_1.AutoSize = True
        Me.optA10d_1.BackColor = System.Drawing.Color.Transparent
        Me.optA10d_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA10d_1.Location = New System.Drawing.Point(92, 0)
        Me.optA10d_1.Name = "optA10d_1"
        Me.optA10d_1.Size = New System.Drawing.Size(57, 18)
        Me.optA10d_1.TabIndex = 6
        Me.optA10d_1.Text = "1. 예"
        Me.optA10d_1.UseVisualStyleBackColor = False
        '
        'pnlA10c
        '
        Me.pnlA10c.BackColor = System.Drawing.Color.White
        Me.pnlA10c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA10c.Controls.Add(Me.optA10c_0)
        Me.pnlA10c.Controls.Add(Me.optA10c_1)
        Me.pnlA10c.Location = New System.Drawing.Point(229, 23)
        Me.pnlA10c.Name = "pnlA10c"
        Me.pnlA10c.Size = New System.Drawing.Size(153, 21)
        Me.pnlA10c.TabIndex = 8
        '
        'optA10c_0
        '
        Me.optA10c_0.AutoSize = True
        Me.optA10c_0.BackColor = System.Drawing.Color.Transparent
        Me.optA10c_0.Checked = True
        Me.optA10c_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA10c_0.Location = New System.Drawing.Point(3, 0)
        Me.optA10c_0.Name = "optA10c_0"
        Me.optA10c_0.Size = New System.Drawing.Size(85, 18)
        Me.optA10c_0.TabIndex = 5
        Me.optA10c_0.TabStop = True
        Me.optA10c_0.Text = "0. 아니오"
        Me.optA10c_0.UseVisualStyleBackColor = False
        '
        'optA10c_1
        '
        Me.optA10c_1.AutoSize = True
        Me.optA10c_1.BackColor = System.Drawing.Color.Transparent
        Me.optA10c_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA10c_1.Location = New System.Drawing.Point(92, 0)
        Me.optA10c_1.Name = "optA10c_1"
        Me.optA10c_1.Size = New System.Drawing.Size(57, 18)
        Me.optA10c_1.TabIndex = 6
        Me.optA10c_1.Text = "1. 예"
        Me.optA10c_1.UseVisualStyleBackColor = False
        '
        'pnlA10b
        '
        Me.pnlA10b.BackColor = System.Drawing.Color.White
        Me.pnlA10b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA10b.Controls.Add(Me.optA10b_0)
        Me.pnlA10b.Controls.Add(Me.optA10b_1)
        Me.pnlA10b.Location = New System.Drawing.Point(627, 1)
        Me.pnlA10b.Name = "pnlA10b"
        Me.pnlA10b.Size = New System.Drawing.Size(153, 21)
        Me.pnlA10b.TabIndex = 7
        '
        'optA10b_0
        '
        Me.optA10b_0.AutoSize = True
        Me.optA10b_0.BackColor = System.Drawing.Color.Transparent
        Me.optA10b_0.Checked = True
        Me.optA10b_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA10b_0.Location = New System.Drawing.Point(3, 0)
        Me.optA10b_0.Name = "optA10b_0"
        Me.optA10b_0.Size = New System.Drawing.Size(85, 18)
        Me.optA10b_0.TabIndex = 5
        Me.optA10b_0.TabStop = True
        Me.optA10b_0.Text = "0. 아니오"
        Me.optA10b_0.UseVisualStyleBackColor = False
        '
        'optA10b_1
        '
        Me.optA10b_1.AutoSize = True
        Me.optA10b_1.BackColor = System.Drawing.Color.Transparent
        Me.optA10b_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA10b_1.Location = New System.Drawing.Point(92, 0)
        Me.optA10b_1.Name = "optA10b_1"
        Me.optA10b_1.Size = New System.Drawing.Size(57, 18)
        Me.optA10b_1.TabIndex = 6
        Me.optA10b_1.Text = "1. 예"
        Me.optA10b_1.UseVisualStyleBackColor = False
        '
        'pnlA10a
        '
        Me.pnlA10a.BackColor = System.Drawing.Color.White
        Me.pnlA10a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA10a.Controls.Add(Me.optA10a_0)
        Me.pnlA10a.Controls.Add(Me.optA10a_1)
        Me.pnlA10a.Location = New System.Drawing.Point(229, 1)
        Me.pnlA10a.Name = "pnlA10a"
        Me.pnlA10a.Size = New System.Drawing.Size(153, 21)
        Me.pnlA10a.TabIndex = 6
        '
        'optA10a_0
        '
        Me.optA10a_0.AutoSize = True
        Me.optA10a_0.BackColor = System.Drawing.Color.Transparent
        Me.optA10a_0.Checked = True
        Me.optA10a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA10a_0.Location = New System.Drawing.Point(3, 0)
        Me.optA10a_0.Name = "optA10a_0"
        Me.optA10a_0.Size = New System.Drawing.Size(85, 18)
        Me.optA10a_0.TabIndex = 5
        Me.optA10a_0.TabStop = True
        Me.optA10a_0.Text = "0. 아니오"
        Me.optA10a_0.UseVisualStyleBackColor = False
        '
        'optA10a_1
        '
        Me.optA10a_1.AutoSize = True
        Me.optA10a_1.BackColor = System.Drawing.Color.Transparent
        Me.optA10a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA10a_1.Location = New System.Drawing.Point(92, 0)
        Me.optA10a_1.Name = "optA10a_1"
        Me.optA10a_1.Size = New System.Drawing.Size(57, 18)
        Me.optA10a_1.TabIndex = 6
        Me.optA10a_1.Text = "1. 예"
        Me.optA10a_1.UseVisualStyleBackColor = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label57.Location = New System.Drawing.Point(392, 25)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(234, 14)
        Me.Label57.TabIndex = 241
        Me.Label57.Text = "d. 식사(하루 세끼) 챙겨먹는지 여부"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label56.Location = New System.Drawing.Point(-3, 25)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(225, 14)
        Me.Label56.TabIndex = 240
        Me.Label56.Text = "c. 운동(주4일이상, 30분이상)여부"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label55.Location = New System.Drawing.Point(392, 3)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(180, 14)
        Me.Label55.TabIndex = 239
        Me.Label55.Text = "b. 술을 자주 마시는지 여부"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label54.Location = New System.Drawing.Point(-3, 3)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(161, 14)
        Me.Label54.TabIndex = 238
        Me.Label54.Text = "a. 담배를 피우는지 여부"
        '
        'pnlA14
        '
        Me.pnlA14.BackColor = System.Drawing.Color.Transparent
        Me.pnlA14.Controls.Add(Me.pnlA14g)
        Me.pnlA14.Controls.Add(Me.pnlA14f)
        Me.pnlA14.Controls.Add(Me.pnlA14e)
        Me.pnlA14.Controls.Add(Me.pnlA14d)
        Me.pnlA14.Controls.Add(Me.pnlA14c)
        Me.pnlA14.Controls.Add(Me.pnlA14b)
        Me.pnlA14.Controls.Add(Me.Label62)
        Me.pnlA14.Controls.Add(Me.Label63)
        Me.pnlA14.Controls.Add(Me.Label60)
        Me.pnlA14.Controls.Add(Me.Label61)
        Me.pnlA14.Controls.Add(Me.Label59)
        Me.pnlA14.Controls.Add(Me.Label58)
        Me.pnlA14.Controls.Add(Me.chkA14_a)
        Me.pnlA14.Location = New System.Drawing.Point(22, 454)
        Me.pnlA14.Name = "pnlA14"
        Me.pnlA14.Size = New System.Drawing.Size(777, 142)
        Me.pnlA14.TabIndex = 11
        '
        'pnlA14g
        '
        Me.pnlA14g.BackColor = System.Drawing.Color.White
        Me.pnlA14g.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA14g.Controls.Add(Me.optA14g_0)
        Me.pnlA14g.Controls.Add(Me.optA14g_1)
        Me.pnlA14g.Location = New System.Drawing.Point(534, 119)
        Me.pnlA14g.Name = "pnlA14g"
        Me.pnlA14g.Size = New System.Drawing.Size(153, 21)
        Me.pnlA14g.TabIndex = 252
        '
        'optA14g_0
        '
        Me.optA14g_0.AutoSize = True
        Me.optA14g_0.BackColor = System.Drawing.Color.Transparent
        Me.optA14g_0.Checked = True
        Me.optA14g_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14g_0.Location = New System.Drawing.Point(3, 0)
        Me.optA14g_0.Name = "optA14g_0"
        Me.optA14g_0.Size = New System.Drawing.Size(85, 18)
        Me.optA14g_0.TabIndex = 5
        Me.optA14g_0.TabStop = True
        Me.optA14g_0.Text = "0. 아니오"
        Me.optA14g_0.UseVisualStyleBackColor = False
        '
        'optA14g_1
        '
        Me.optA14g_1.AutoSize = True
        Me.optA14g_1.BackColor = System.Drawing.Color.Transparent
        Me.optA14g_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14g_1.Location = New System.Drawing.Point(92, 0)
        Me.optA14g_1.Name = "optA14g_1"
        Me.optA14g_1.Size = New System.Drawing.Size(57, 18)
        Me.optA14g_1.TabIndex = 6
        Me.optA14g_1.Text = "1. 예"
        Me.optA14g_1.UseVisualStyleBackColor = False
        '
        'pnlA14f
        '
        Me.pnlA14f.BackColor = System.Drawing.Color.White
        Me.pnlA14f.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA14f.Controls.Add(Me.optA14f_0)
        Me.pnlA14f.Controls.Add(Me.optA14f_1)
        Me.pnlA14f.Location = New System.Drawing.Point(534, 99)
        Me.pnlA14f.Name = "pnlA14f"
        Me.pnlA14f.Size = New System.Drawing.Size(153, 21)
        Me.pnlA14f.TabIndex = 251
        '
        'optA14f_0
        '
        Me.optA14f_0.AutoSize = True
        Me.optA14f_0.BackColor = System.Drawing.Color.Transparent
        Me.optA14f_0.Checked = True
        Me.optA14f_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14f_0.Location = New System.Drawing.Point(3, 0)
        Me.optA14f_0.Name = "optA14f_0"
        Me.optA14f_0.Size = New System.Drawing.Size(85, 18)
        Me.optA14f_0.TabIndex = 5
        Me.optA14f_0.TabStop = True
        Me.optA14f_0.Text = "0. 아니오"
        Me.optA14f_0.UseVisualStyleBackColor = False
        '
        'optA14f_1
        '
        Me.optA14f_1.AutoSize = True
        Me.optA14f_1.BackColor = System.Drawing.Color.Transparent
        Me.optA14f_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14f_1.Location = New System.Drawing.Point(92, 0)
        Me.optA14f_1.Name = "optA14f_1"
        Me.optA14f_1.Size = New System.Drawing.Size(57, 18)
        Me.optA14f_1.TabIndex = 6
        Me.optA14f_1.Text = "1. 예"
        Me.optA14f_1.UseVisualStyleBackColor = False
        '
        'pnlA14e
        '
        Me.pnlA14e.BackColor = System.Drawing.Color.White
        Me.pnlA14e.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA14e.Controls.Add(Me.Panel11)
        Me.pnlA14e.Controls.Add(Me.RadioButton15)
        Me.pnlA14e.Controls.Add(Me.RadioButton16)
        Me.pnlA14e.Location = New System.Drawing.Point(534, 79)
        Me.pnlA14e.Name = "pnlA14e"
        Me.pnlA14e.Size = New System.Drawing.Size(153, 21)
        Me.pnlA14e.TabIndex = 250
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.optA14e_0)
        Me.Panel11.Controls.Add(Me.optA14e_1)
        Me.Panel11.Location = New System.Drawing.Point(-1, -1)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(153, 21)
        Me.Panel11.TabIndex = 8
        '
        'optA14e_0
        '
        Me.optA14e_0.AutoSize = True
        Me.optA14e_0.BackColor = System.Drawing.Color.Transparent
        Me.optA14e_0.Checked = True
        Me.optA14e_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14e_0.Location = New System.Drawing.Point(3, 0)
        Me.optA14e_0.Name = "optA14e_0"
        Me.optA14e_0.Size = New System.Drawing.Size(85, 18)
        Me.optA14e_0.TabIndex = 5
        Me.optA14e_0.TabStop = True
        Me.optA14e_0.Text = "0. 아니오"
        Me.optA14e_0.UseVisualStyleBackColor = False
        '
        'optA14e_1
        '
        Me.optA14e_1.AutoSize = True
        Me.optA14e_1.BackColor = System.Drawing.Color.Transparent
        Me.optA14e_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14e_1.Location = New System.Drawing.Point(92, 0)
        Me.optA14e_1.Name = "optA14e_1"
        Me.optA14e_1.Size = New System.Drawing.Size(57, 18)
        Me.optA14e_1.TabIndex = 6
        Me.optA14e_1.Text = "1. 예"
        Me.optA14e_1.UseVisualStyleBackColor = False
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton15.Checked = True
        Me.RadioButton15.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.RadioButton15.Location = New System.Drawing.Point(3, 0)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(85, 18)
        Me.RadioButton15.TabIndex = 5
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "0. 아니오"
        Me.RadioButton15.UseVisualStyleBackColor = False
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton16.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.RadioButton16.Location = New System.Drawing.Point(92, 0)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(57, 18)
        Me.RadioButton16.TabIndex = 6
        Me.RadioButton16.Text = "1. 예"
        Me.RadioButton16.UseVisualStyleBackColor = False
        '
        'pnlA14d
        '
        Me.pnlA14d.BackColor = System.Drawing.Color.White
        Me.pnlA14d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA14d.Controls.Add(Me.optA14d_0)
        Me.pnlA14d.Controls.Add(Me.optA14d_1)
        Me.pnlA14d.Location = New System.Drawing.Point(534, 59)
        Me.pnlA14d.Name = "pnlA14d"
        Me.pnlA14d.Size = New System.Drawing.Size(153, 21)
        Me.pnlA14d.TabIndex = 249
        '
        'optA14d_0
        '
        Me.optA14d_0.AutoSize = True
        Me.optA14d_0.BackColor = System.Drawing.Color.Transparent
        Me.optA14d_0.Checked = True
        Me.optA14d_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14d_0.Location = New System.Drawing.Point(3, 0)
        Me.optA14d_0.Name = "optA14d_0"
        Me.optA14d_0.Size = New System.Drawing.Size(85, 18)
        Me.optA14d_0.TabIndex = 5
        Me.optA14d_0.TabStop = True
        Me.optA14d_0.Text = "0. 아니오"
        Me.optA14d_0.UseVisualStyleBackColor = False
        '
        'optA14d_1
        '
        Me.optA14d_1.AutoSize = True
        Me.optA14d_1.BackColor = System.Drawing.Color.Transparent
        Me.optA14d_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14d_1.Location = New System.Drawing.Point(92, 0)
        Me.optA14d_1.Name = "optA14d_1"
        Me.optA14d_1.Size = New System.Drawing.Size(57, 18)
        Me.optA14d_1.TabIndex = 6
        Me.optA14d_1.Text = "1. 예"
        Me.optA14d_1.UseVisualStyleBackColor = False
        '
        'pnlA14c
        '
        Me.pnlA14c.BackColor = System.Drawing.Color.White
        Me.pnlA14c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA14c.Controls.Add(Me.optA14c_0)
        Me.pnlA14c.Controls.Add(Me.optA14c_1)
        Me.pnlA14c.Location = New System.Drawing.Point(534, 39)
        Me.pnlA14c.Name = "pnlA14c"
        Me.pnlA14c.Size = New System.Drawing.Size(153, 21)
        Me.pnlA14c.TabIndex = 248
        '
        'optA14c_0
        '
        Me.optA14c_0.AutoSize = True
        Me.optA14c_0.BackColor = System.Drawing.Color.Transparent
        Me.optA14c_0.Checked = True
        Me.optA14c_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14c_0.Location = New System.Drawing.Point(3, 0)
        Me.optA14c_0.Name = "optA14c_0"
        Me.optA14c_0.Size = New System.Drawing.Size(85, 18)
        Me.optA14c_0.TabIndex = 5
        Me.optA14c_0.TabStop = True
        Me.optA14c_0.Text = "0. 아니오"
        Me.optA14c_0.UseVisualStyleBackColor = False
        '
        'optA14c_1
        '
        Me.optA14c_1.AutoSize = True
        Me.optA14c_1.BackColor = System.Drawing.Color.Transparent
        Me.optA14c_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14c_1.Location = New System.Drawing.Point(92, 0)
        Me.optA14c_1.Name = "optA14c_1"
        Me.optA14c_1.Size = New System.Drawing.Size(57, 18)
        Me.optA14c_1.TabIndex = 6
        Me.optA14c_1.Text = "1. 예"
        Me.optA14c_1.UseVisualStyleBackColor = False
        '
        'pnlA14b
        '
        Me.pnlA14b.BackColor = System.Drawing.Color.White
        Me.pnlA14b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA14b.Controls.Add(Me.Panel3)
        Me.pnlA14b.Controls.Add(Me.RadioButton1)
        Me.pnlA14b.Controls.Add(Me.RadioButton2)
        Me.pnlA14b.Location = New System.Drawing.Point(534, 19)
        Me.pnlA14b.Name = "pnlA14b"
        Me.pnlA14b.Size = New System.Drawing.Size(153, 21)
        Me.pnlA14b.TabIndex = 247
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.optA14b_0)
        Me.Panel3.Controls.Add(Me.optA14b_1)
        Me.Panel3.Location = New System.Drawing.Point(-1, -1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(153, 21)
        Me.Panel3.TabIndex = 8
        '
        'optA14b_0
        '
        Me.optA14b_0.AutoSize = True
        Me.optA14b_0.BackColor = System.Drawing.Color.Transparent
        Me.optA14b_0.Checked = True
        Me.optA14b_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14b_0.Location = New System.Drawing.Point(3, 0)
        Me.optA14b_0.Name = "optA14b_0"
        Me.optA14b_0.Size = New System.Drawing.Size(85, 18)
        Me.optA14b_0.TabIndex = 5
        Me.optA14b_0.TabStop = True
        Me.optA14b_0.Text = "0. 아니오"
        Me.optA14b_0.UseVisualStyleBackColor = False
        '
        'optA14b_1
        '
        Me.optA14b_1.AutoSize = True
        Me.optA14b_1.BackColor = System.Drawing.Color.Transparent
        Me.optA14b_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14b_1.Location = New System.Drawing.Point(92, 0)
        Me.optA14b_1.Name = "optA14b_1"
        Me.optA14b_1.Size = New System.Drawing.Size(57, 18)
        Me.optA14b_1.TabIndex = 6
        Me.optA14b_1.Text = "1. 예"
        Me.optA14b_1.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.RadioButton1.Location = New System.Drawing.Point(3, 0)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(85, 18)
        Me.RadioButton1.TabIndex = 5
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "0. 아니오"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.RadioButton2.Location = New System.Drawing.Point(92, 0)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(57, 18)
        Me.RadioButton2.TabIndex = 6
        Me.RadioButton2.Text = "1. 예"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label62.Location = New System.Drawing.Point(16, 123)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(505, 14)
        Me.Label62.TabIndex = 246
        Me.Label62.Text = "g. 먹을 것이 없거나, 학대를 받는 등 긴급하게 도움이 필요한 적이 있는지 여부"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label63.Location = New System.Drawing.Point(16, 103)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(458, 14)
        Me.Label63.TabIndex = 245
        Me.Label63.Text = "f. 교통수단 부족으로 진료,복지관 등 외출이 어려웠던 적이 있는지 여부"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label60.Location = New System.Drawing.Point(16, 83)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(463, 14)
        Me.Label60.TabIndex = 244
        Me.Label60.Text = "e. 병원비, 월세, 주거비, 난방비 등 비용 지불이 어려운적이 있는지 여부"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label61.Location = New System.Drawing.Point(16, 63)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(387, 14)
        Me.Label61.TabIndex = 243
        Me.Label61.Text = "d. 안정적으로 거주할 집이 없어 노숙을 한 적이 있는지 여부"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label59.Location = New System.Drawing.Point(16, 43)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(486, 14)
        Me.Label59.TabIndex = 242
        Me.Label59.Text = "c. 전기,수도 등 공과금 미납으로 서비스 중단 고지를 받은 적이 있는지 여부"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label58.Location = New System.Drawing.Point(16, 23)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(392, 14)
        Me.Label58.TabIndex = 241
        Me.Label58.Text = "b. 식사준비, 간병등의 도움을 줄 수 있는 사람이 없는지 여부"
        '
        'chkA14_a
        '
        Me.chkA14_a.AutoSize = True
        Me.chkA14_a.BackColor = System.Drawing.Color.Transparent
        Me.chkA14_a.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA14_a.Location = New System.Drawing.Point(0, 0)
        Me.chkA14_a.Name = "chkA14_a"
        Me.chkA14_a.Size = New System.Drawing.Size(343, 19)
        Me.chkA14_a.TabIndex = 164
        Me.chkA14_a.Text = "a. 응답거부(b~g에 대하여 응답을 거부시 선택)"
        Me.chkA14_a.UseVisualStyleBackColor = False
        '
        'pnlA13
        '
        Me.pnlA13.BackColor = System.Drawing.Color.White
        Me.pnlA13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA13.Controls.Add(Me.optA13_0)
        Me.pnlA13.Controls.Add(Me.optA13_1)
        Me.pnlA13.Enabled = False
        Me.pnlA13.Location = New System.Drawing.Point(638, 412)
        Me.pnlA13.Name = "pnlA13"
        Me.pnlA13.Size = New System.Drawing.Size(153, 26)
        Me.pnlA13.TabIndex = 10
        '
        'optA13_0
        '
        Me.optA13_0.AutoSize = True
        Me.optA13_0.BackColor = System.Drawing.Color.Transparent
        Me.optA13_0.Checked = True
        Me.optA13_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA13_0.Location = New System.Drawing.Point(3, 3)
        Me.optA13_0.Name = "optA13_0"
        Me.optA13_0.Size = New System.Drawing.Size(85, 18)
        Me.optA13_0.TabIndex = 5
        Me.optA13_0.TabStop = True
        Me.optA13_0.Text = "0. 아니오"
        Me.optA13_0.UseVisualStyleBackColor = False
        '
        'optA13_1
        '
        Me.optA13_1.AutoSize = True
        Me.optA13_1.BackColor = System.Drawing.Color.Transparent
        Me.optA13_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA13_1.Location = New System.Drawing.Point(92, 3)
        Me.optA13_1.Name = "optA13_1"
        Me.optA13_1.Size = New System.Drawing.Size(57, 18)
        Me.optA13_1.TabIndex = 6
        Me.optA13_1.Text = "1. 예"
        Me.optA13_1.UseVisualStyleBackColor = False
        '
        'pnlA12b
        '
        Me.pnlA12b.BackColor = System.Drawing.Color.Transparent
        Me.pnlA12b.Controls.Add(Me.chkA12b_1)
        Me.pnlA12b.Controls.Add(Me.chkA12b_2)
        Me.pnlA12b.Controls.Add(Me.chkA12b_3)
        Me.pnlA12b.Controls.Add(Me.chkA12b_4)
        Me.pnlA12b.Controls.Add(Me.chkA12b_5)
        Me.pnlA12b.Controls.Add(Me.chkA12b_6)
        Me.pnlA12b.Controls.Add(Me.chkA12b_7)
        Me.pnlA12b.Controls.Add(Me.chkA12b_8)
        Me.pnlA12b.Enabled = False
        Me.pnlA12b.Location = New System.Drawing.Point(117, 372)
        Me.pnlA12b.Name = "pnlA12b"
        Me.pnlA12b.Size = New System.Drawing.Size(553, 41)
        Me.pnlA12b.TabIndex = 9
        '
        'chkA12b_1
        '
        Me.chkA12b_1.AutoSize = True
        Me.chkA12b_1.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_1.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_1.Location = New System.Drawing.Point(3, 0)
        Me.chkA12b_1.Name = "chkA12b_1"
        Me.chkA12b_1.Size = New System.Drawing.Size(124, 19)
        Me.chkA12b_1.TabIndex = 151
        Me.chkA12b_1.Text = "1. 주.야간보호"
        Me.chkA12b_1.UseVisualStyleBackColor = False
        '
        'chkA12b_2
        '
        Me.chkA12b_2.AutoSize = True
        Me.chkA12b_2.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_2.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_2.Location = New System.Drawing.Point(133, 0)
        Me.chkA12b_2.Name = "chkA12b_2"
        Me.chkA12b_2.Size = New System.Drawing.Size(104, 19)
        Me.chkA12b_2.TabIndex = 152
        Me.chkA12b_2.Text = "2. 방문요양"
        Me.chkA12b_2.UseVisualStyleBackColor = False
        '
        'chkA12b_3
        '
        Me.chkA12b_3.AutoSize = True
        Me.chkA12b_3.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_3.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_3.Location = New System.Drawing.Point(333, -1)
        Me.chkA12b_3.Name = "chkA12b_3"
        Me.chkA12b_3.Size = New System.Drawing.Size(104, 19)
        Me.chkA12b_3.TabIndex = 153
        Me.chkA12b_3.Text = "3. 방문간호"
        Me.chkA12b_3.UseVisualStyleBackColor = False
        '
        'chkA12b_4
        '
        Me.chkA12b_4.AutoSize = True
        Me.chkA12b_4.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_4.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_4.Location = New System.Drawing.Point(443, -1)
        Me.chkA12b_4.Name = "chkA12b_4"
        Me.chkA12b_4.Size = New System.Drawing.Size(104, 19)
        Me.chkA12b_4.TabIndex = 154
        Me.chkA12b_4.Text = "4. 방문목욕"
        Me.chkA12b_4.UseVisualStyleBackColor = False
        '
        'chkA12b_5
        '
        Me.chkA12b_5.AutoSize = True
        Me.chkA12b_5.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_5.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_5.Location = New System.Drawing.Point(3, 22)
        Me.chkA12b_5.Name = "chkA12b_5"
        Me.chkA12b_5.Size = New System.Drawing.Size(104, 19)
        Me.chkA12b_5.TabIndex = 155
        Me.chkA12b_5.Text = "5. 단기보호"
        Me.chkA12b_5.UseVisualStyleBackColor = False
        '
        'chkA12b_6
        '
        Me.chkA12b_6.AutoSize = True
        Me.chkA12b_6.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_6.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_6.Location = New System.Drawing.Point(133, 22)
        Me.chkA12b_6.Name = "chkA12b_6"
        Me.chkA12b_6.Size = New System.Drawing.Size(194, 19)
        Me.chkA12b_6.TabIndex = 156
        Me.chkA12b_6.Text = "6. 복지용구 구입 및 대여"
        Me.chkA12b_6.UseVisualStyleBackColor = False
        '
        'chkA12b_7
        '
        Me.chkA12b_7.AutoSize = True
        Me.chkA12b_7.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_7.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_7.Location = New System.Drawing.Point(333, 21)
        Me.chkA12b_7.Name = "chkA12b_7"
        Me.chkA12b_7.Size = New System.Drawing.Size(104, 19)
        Me.chkA12b_7.TabIndex = 157
        Me.chkA12b_7.Text = "7. 시설입소"
        Me.chkA12b_7.UseVisualStyleBackColor = False
        '
        'chkA12b_8
        '
        Me.chkA12b_8.AutoSize = True
        Me.chkA12b_8.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_8.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_8.Location = New System.Drawing.Point(443, 21)
        Me.chkA12b_8.Name = "chkA12b_8"
        Me.chkA12b_8.Size = New System.Drawing.Size(74, 19)
        Me.chkA12b_8.TabIndex = 158
        Me.chkA12b_8.Text = "8. 기타"
        Me.chkA12b_8.UseVisualStyleBackColor = False
        '
        'txtysmyung
        '
        '
        '
        '
        Me.txtysmyung.Border.Class = "TextBoxBorder"
        Me.txtysmyung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtysmyung.Location = New System.Drawing.Point(166, 597)
        Me.txtysmyung.Name = "txtysmyung"
        Me.txtysmyung.PreventEnterBeep = True
        Me.txtysmyung.ReadOnly = True
        Me.txtysmyung.Size = New System.Drawing.Size(570, 21)
        Me.txtysmyung.TabIndex = 178
        '
        'txtyscode
        '
        '
        '
        '
        Me.txtyscode.Border.Class = "TextBoxBorder"
        Me.txtyscode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtyscode.Location = New System.Drawing.Point(79, 597)
        Me.txtyscode.Name = "txtyscode"
        Me.txtyscode.PreventEnterBeep = True
        Me.txtyscode.ReadOnly = True
        Me.txtyscode.Size = New System.Drawing.Size(81, 21)
        Me.txtyscode.TabIndex = 177
        '
        'lblDoctorSign
        '
        Me.lblDoctorSign.AutoSize = True
        Me.lblDoctorSign.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblDoctorSign.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDoctorSign.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDoctorSign.ForeColor = System.Drawing.Color.Blue
        Me.lblDoctorSign.Location = New System.Drawing.Point(477, 644)
        Me.lblDoctorSign.Name = "lblDoctorSign"
        Me.lblDoctorSign.Size = New System.Drawing.Size(34, 19)
        Me.lblDoctorSign.TabIndex = 176
        Me.lblDoctorSign.Text = "사인"
        Me.lblDoctorSign.Visible = False
        '
        'picDoctorSign
        '
        Me.picDoctorSign.BackColor = System.Drawing.Color.White
        Me.picDoctorSign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picDoctorSign.Location = New System.Drawing.Point(514, 643)
        Me.picDoctorSign.Name = "picDoctorSign"
        Me.picDoctorSign.Size = New System.Drawing.Size(70, 70)
        Me.picDoctorSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picDoctorSign.TabIndex = 175
        Me.picDoctorSign.TabStop = False
        Me.picDoctorSign.Visible = False
        '
        'txtDoctor
        '
        '
        '
        '
        Me.txtDoctor.Border.Class = "TextBoxBorder"
        Me.txtDoctor.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDoctor.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtDoctor.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtDoctor.Location = New System.Drawing.Point(514, 619)
        Me.txtDoctor.Name = "txtDoctor"
        Me.txtDoctor.PreventEnterBeep = True
        Me.txtDoctor.Size = New System.Drawing.Size(80, 22)
        Me.txtDoctor.TabIndex = 174
        '
        'LabelX8
        '
        Me.LabelX8.AutoSize = True
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX8.ForeColor = System.Drawing.Color.Blue
        Me.LabelX8.Location = New System.Drawing.Point(477, 622)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(34, 19)
        Me.LabelX8.TabIndex = 172
        Me.LabelX8.Text = "의사"
        '
        'LabelX6
        '
        Me.LabelX6.AutoSize = True
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX6.ForeColor = System.Drawing.Color.Black
        Me.LabelX6.Location = New System.Drawing.Point(14, 437)
        Me.LabelX6.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(519, 19)
        Me.LabelX6.TabIndex = 163
        Me.LabelX6.Text = "14. 사회환경 선별조사(평가구분이 `입원시`, 지난 1년 동안의 상황을 종합하여 기재)"
        '
        'LabelX5
        '
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX5.ForeColor = System.Drawing.Color.Black
        Me.LabelX5.Location = New System.Drawing.Point(14, 417)
    End Sub

End Class
End Namespace
