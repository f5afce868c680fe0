Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()

        Me.Label5.Size = New System.Drawing.Size(83, 14)
        Me.Label5.TabIndex = 192
        Me.Label5.Text = "b-2. 검사일"
        Me.tabiBC.AttachedControl = Me.pnlMain_BC
        Me.tabiBC.Name = "tabiBC"
        Me.tabiBC.Text = "B.의식/C.인지"
        Me.pnlMain_JK.AutoScroll = True
        Me.pnlMain_JK.Controls.Add(Me.K1aIntegerInput)
        Me.pnlMain_JK.Controls.Add(Me.Label72)
        Me.pnlMain_JK.Controls.Add(Me.btnK2)
        Me.pnlMain_JK.Controls.Add(Me.pnlJ1)
        Me.pnlMain_JK.Controls.Add(Me.btnK1_a)
        Me.pnlMain_JK.Controls.Add(Me.BtnJ2)
        Me.pnlMain_JK.Controls.Add(Me.LabelX32)
        Me.pnlMain_JK.Controls.Add(Me.txtK1e_2)
        Me.pnlMain_JK.Controls.Add(Me.BtnJ1)
        Me.pnlMain_JK.Controls.Add(Me.Label52)
        Me.pnlMain_JK.Controls.Add(Me.txtK1e_1)
        Me.pnlMain_JK.Controls.Add(Me.BtnJ3)
        Me.pnlMain_JK.Controls.Add(Me.Label51)
        Me.pnlMain_JK.Controls.Add(Me.BtnJ4)
        Me.pnlMain_JK.Controls.Add(Me.btnK1e_2)
        Me.pnlMain_JK.Controls.Add(Me.LabelX107)
        Me.pnlMain_JK.Controls.Add(Me.btnK1e_1)
        Me.pnlMain_JK.Controls.Add(Me.Panel40)
        Me.pnlMain_JK.Controls.Add(Me.LabelX108)
        Me.pnlMain_JK.Controls.Add(Me.K1iSub2Panel)
        Me.pnlMain_JK.Controls.Add(Me.ChecklistK1ItemA)
        Me.pnlMain_JK.Controls.Add(Me.LabelX16)
        Me.pnlMain_JK.Controls.Add(Me.Label47)
        Me.pnlMain_JK.Controls.Add(Me.LabelX31)
        Me.pnlMain_JK.Controls.Add(Me.ChecklistK1ItemE)
        Me.pnlMain_JK.Controls.Add(Me.LabelX12)
        Me.pnlMain_JK.Controls.Add(Me.ChecklistK1ItemB)
        Me.pnlMain_JK.Controls.Add(Me.Panel39)
        Me.pnlMain_JK.Controls.Add(Me.ChecklistK1ItemI)
        Me.pnlMain_JK.Controls.Add(Me.Panel38)
        Me.pnlMain_JK.Controls.Add(Me.K1iSub1Panel)
        Me.pnlMain_JK.Controls.Add(Me.LabelX15)
        Me.pnlMain_JK.Controls.Add(Me.ChecklistK1ItemJ)
        Me.pnlMain_JK.Controls.Add(Me.ChecklistK1ItemC)
        Me.pnlMain_JK.Controls.Add(Me.LabelX110)
        Me.pnlMain_JK.Controls.Add(Me.txtK2)
        Me.pnlMain_JK.Controls.Add(Me.Label46)
        Me.pnlMain_JK.Controls.Add(Me.ChecklistK1ItemD)
        Me.pnlMain_JK.Controls.Add(Me.LabelX17)
        Me.pnlMain_JK.Controls.Add(Me.ChecklistK1ItemH)
        Me.pnlMain_JK.Controls.Add(Me.ChecklistK1ItemG)
        Me.pnlMain_JK.Controls.Add(Me.ChecklistK1ItemF)
        Me.pnlMain_JK.Controls.Add(Me.CheckK1_k)
        Me.pnlMain_JK.Controls.Add(Me.LabelX109)
        Me.pnlMain_JK.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMain_JK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain_JK.Location = New System.Drawing.Point(0, 26)
        Me.pnlMain_JK.Name = "pnlMain_JK"
        Me.pnlMain_JK.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMain_JK.Size = New System.Drawing.Size(904, 774)
        '
        '
        '
        Me.pnlMain_JK.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlMain_JK.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlMain_JK.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pnlMain_JK.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnlMain_JK.Style.GradientAngle = 90
        Me.pnlMain_JK.TabIndex = 21
        Me.pnlMain_JK.TabItem = Me.tabiJK
        '
        'K1aIntegerInput
        '
        '
        '
        '
        Me.K1aIntegerInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.K1aIntegerInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.K1aIntegerInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.K1aIntegerInput.Enabled = False
        Me.K1aIntegerInput.Location = New System.Drawing.Point(403, 256)
        Me.K1aIntegerInput.Name = "iiK1a_1"
        Me.K1aIntegerInput.ShowUpDown = True
        Me.K1aIntegerInput.Size = New System.Drawing.Size(41, 21)
        Me.K1aIntegerInput.TabIndex = 6
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label72.Location = New System.Drawing.Point(245, 259)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(153, 14)
        Me.Label72.TabIndex = 255
        Me.Label72.Text = "a-1 정맥주사 투약일수"
        '
        'btnK2
        '
        Me.btnK2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnK2.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnK2.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnK2.Location = New System.Drawing.Point(581, 397)
        Me.btnK2.Name = "btnK2"
        Me.btnK2.Size = New System.Drawing.Size(25, 22)
        Me.btnK2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnK2.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        Me.btnK2.SymbolSize = 13.0!
        Me.btnK2.TabIndex = 254
        Me.btnK2.TabStop = False
        Me.btnK2.Tag = "Select"
        Me.btnK2.TextColor = System.Drawing.Color.White
        '
        'pnlJ1
        '
        Me.pnlJ1.BackColor = System.Drawing.Color.White
        Me.pnlJ1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlJ1.Controls.Add(Me.optJ1_2)
        Me.pnlJ1.Controls.Add(Me.optJ1_1)
        Me.pnlJ1.Controls.Add(Me.optJ1_0)
        Me.pnlJ1.Location = New System.Drawing.Point(37, 41)
        Me.pnlJ1.Name = "pnlJ1"
        Me.pnlJ1.Size = New System.Drawing.Size(623, 22)
        Me.pnlJ1.TabIndex = 1
        '
        'optJ1_2
        '
        Me.optJ1_2.AutoSize = True
        Me.optJ1_2.BackColor = System.Drawing.Color.Transparent
        Me.optJ1_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ1_2.Location = New System.Drawing.Point(455, 1)
        Me.optJ1_2.Name = "optJ1_2"
        Me.optJ1_2.Size = New System.Drawing.Size(167, 17)
        Me.optJ1_2.TabIndex = 8
        Me.optJ1_2.Text = "2. 매일 2회 이상 투여됨 "
        Me.optJ1_2.UseVisualStyleBackColor = False
        '
        'optJ1_1
        '
        Me.optJ1_1.AutoSize = True
        Me.optJ1_1.BackColor = System.Drawing.Color.Transparent
        Me.optJ1_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ1_1.Location = New System.Drawing.Point(316, 1)
        Me.optJ1_1.Name = "optJ1_1"
        Me.optJ1_1.Size = New System.Drawing.Size(133, 17)
        Me.optJ1_1.TabIndex = 7
        Me.optJ1_1.Text = "1. 매일 1회 투여됨"
        Me.optJ1_1.UseVisualStyleBackColor = False
        '
        'optJ1_0
        '
        Me.optJ1_0.AutoSize = True
        Me.optJ1_0.BackColor = System.Drawing.Color.Transparent
        Me.optJ1_0.Checked = True
        Me.optJ1_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ1_0.Location = New System.Drawing.Point(3, 1)
        Me.optJ1_0.Name = "optJ1_0"
        Me.optJ1_0.Size = New System.Drawing.Size(307, 17)
        Me.optJ1_0.TabIndex = 6
        Me.optJ1_0.TabStop = True
        Me.optJ1_0.Text = "0. 투여되지 않았거나, 투여되었지만 매일은 아님"
        Me.optJ1_0.UseVisualStyleBackColor = False
        '
        'btnK1_a
        '
        Me.btnK1_a.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnK1_a.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnK1_a.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnK1_a.Location = New System.Drawing.Point(205, 254)
        Me.btnK1_a.Name = "btnK1_a"
        Me.btnK1_a.Size = New System.Drawing.Size(25, 23)
        Me.btnK1_a.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnK1_a.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        Me.btnK1_a.SymbolSize = 13.0!
        Me.btnK1_a.TabIndex = 233
        Me.btnK1_a.TabStop = False
        Me.btnK1_a.Tag = "Select"
        Me.btnK1_a.TextColor = System.Drawing.Color.White
        '
        'BtnJ2
        '
        Me.BtnJ2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnJ2.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.BtnJ2.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.BtnJ2.Location = New System.Drawing.Point(196, 89)
        Me.BtnJ2.Name = "btnJ2"
        Me.BtnJ2.Size = New System.Drawing.Size(25, 22)
        Me.BtnJ2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnJ2.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        Me.BtnJ2.SymbolSize = 13.0!
        Me.BtnJ2.TabIndex = 237
        Me.BtnJ2.TabStop = False
        Me.BtnJ2.Tag = "Select"
        Me.BtnJ2.TextColor = System.Drawing.Color.White
        '
        'LabelX32
        '
        Me.LabelX32.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        '
        '
        '
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX32.FontBold = True
        Me.LabelX32.ForeColor = System.Drawing.Color.Blue
        Me.LabelX32.Location = New System.Drawing.Point(1, 1)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(902, 16)
        Me.LabelX32.TabIndex = 133
        Me.LabelX32.Text = "  J. 투 약"
        '
        'txtK1e_2
        '
        '
        '
        '
        Me.txtK1e_2.Border.Class = "TextBoxBorder"
        Me.txtK1e_2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtK1e_2.Enabled = False
        Me.txtK1e_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtK1e_2.ForeColor = System.Drawing.Color.Red
        Me.txtK1e_2.Location = New System.Drawing.Point(548, 297)
        Me.txtK1e_2.MaxLength = 3
        Me.txtK1e_2.Name = "txtK1e_2"
        Me.txtK1e_2.PreventEnterBeep = True
        Me.txtK1e_2.Size = New System.Drawing.Size(41, 22)
        Me.txtK1e_2.TabIndex = 11
        Me.txtK1e_2.Tag = ""
        Me.txtK1e_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtK1e_2.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'BtnJ1
        '
        Me.BtnJ1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnJ1.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.BtnJ1.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.BtnJ1.Location = New System.Drawing.Point(666, 41)
        Me.BtnJ1.Name = "btnJ1"
        Me.BtnJ1.Size = New System.Drawing.Size(25, 22)
        Me.BtnJ1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnJ1.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        Me.BtnJ1.SymbolSize = 13.0!
        Me.BtnJ1.TabIndex = 236
        Me.BtnJ1.TabStop = False
        Me.BtnJ1.Tag = "Select"
        Me.BtnJ1.TextColor = System.Drawing.Color.White
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label52.Location = New System.Drawing.Point(416, 301)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(130, 14)
        Me.Label52.TabIndex = 252
        Me.Label52.Text = "e-2 산소 투여 일수"
        '
        'txtK1e_1
        '
        '
        '
        '
        Me.txtK1e_1.Border.Class = "TextBoxBorder"
        Me.txtK1e_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtK1e_1.Enabled = False
        Me.txtK1e_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtK1e_1.ForeColor = System.Drawing.Color.Red
        Me.txtK1e_1.Location = New System.Drawing.Point(338, 297)
        Me.txtK1e_1.MaxLength = 3
        Me.txtK1e_1.Name = "txtK1e_1"
        Me.txtK1e_1.PreventEnterBeep = True
        Me.txtK1e_1.Size = New System.Drawing.Size(45, 22)
        Me.txtK1e_1.TabIndex = 10
        Me.txtK1e_1.Tag = ""
        Me.txtK1e_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtK1e_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'BtnJ3
        '
        Me.BtnJ3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnJ3.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.BtnJ3.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.BtnJ3.Location = New System.Drawing.Point(196, 137)
        Me.BtnJ3.Name = "btnJ3"
        Me.BtnJ3.Size = New System.Drawing.Size(25, 22)
        Me.BtnJ3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnJ3.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        Me.BtnJ3.SymbolSize = 13.0!
        Me.BtnJ3.TabIndex = 235
        Me.BtnJ3.TabStop = False
        Me.BtnJ3.Tag = "Select"
        Me.BtnJ3.TextColor = System.Drawing.Color.White
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label51.Location = New System.Drawing.Point(139, 302)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(198, 14)
        Me.Label51.TabIndex = 251
        Me.Label51.Text = "e-1 (산소투여 전) 산소포화도"
        '
        'BtnJ4
        '
        Me.BtnJ4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnJ4.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.BtnJ4.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.BtnJ4.Location = New System.Drawing.Point(555, 185)
        Me.BtnJ4.Name = "btnJ4"
        Me.BtnJ4.Size = New System.Drawing.Size(25, 22)
        Me.BtnJ4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnJ4.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        Me.BtnJ4.SymbolSize = 13.0!
        Me.BtnJ4.TabIndex = 234
        Me.BtnJ4.TabStop = False
        Me.BtnJ4.Tag = "Select"
        Me.BtnJ4.TextColor = System.Drawing.Color.White
        '
        'btnK1e_2
        '
        Me.btnK1e_2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnK1e_2.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnK1e_2.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnK1e_2.Location = New System.Drawing.Point(613, 297)
        Me.btnK1e_2.Name = "btnK1e_2"
        Me.btnK1e_2.Size = New System.Drawing.Size(25, 22)
        Me.btnK1e_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnK1e_2.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        Me.btnK1e_2.SymbolSize = 13.0!
        Me.btnK1e_2.TabIndex = 250
        Me.btnK1e_2.TabStop = False
        Me.btnK1e_2.Tag = "Select"
        Me.btnK1e_2.TextColor = System.Drawing.Color.White
        '
        'LabelX107
        '
        Me.LabelX107.AutoSize = True
        Me.LabelX107.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX107.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX107.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX107.ForeColor = System.Drawing.Color.Black
        Me.LabelX107.Location = New System.Drawing.Point(13, 23)
        Me.LabelX107.Name = "LabelX107"
        Me.LabelX107.Size = New System.Drawing.Size(168, 19)
        Me.LabelX107.TabIndex = 113
        Me.LabelX107.Text = "1.인슐린 주사제 투여 일수"
        '
        'btnK1e_1
        '
        Me.btnK1e_1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnK1e_1.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnK1e_1.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnK1e_1.Location = New System.Drawing.Point(385, 297)
        Me.btnK1e_1.Name = "btnK1e_1"
        Me.btnK1e_1.Size = New System.Drawing.Size(25, 22)
        Me.btnK1e_1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnK1e_1.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        Me.btnK1e_1.SymbolSize = 13.0!
        Me.btnK1e_1.TabIndex = 249
        Me.btnK1e_1.TabStop = False
        Me.btnK1e_1.Tag = "Select"
        Me.btnK1e_1.TextColor = System.Drawing.Color.White
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.White
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Controls.Add(Me.optJ4_4)
        Me.Panel40.Controls.Add(Me.optJ4_3)
        Me.Panel40.Controls.Add(Me.optJ4_2)
        Me.Panel40.Controls.Add(Me.optJ4_1)
        Me.Panel40.Controls.Add(Me.optJ4_0)
        Me.Panel40.Location = New System.Drawing.Point(37, 185)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(512, 22)
        Me.Panel40.TabIndex = 4
        '
        'optJ4_4
        '
        Me.optJ4_4.AutoSize = True
        Me.optJ4_4.BackColor = System.Drawing.Color.Transparent
        Me.optJ4_4.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ4_4.Location = New System.Drawing.Point(393, 1)
        Me.optJ4_4.Name = "optJ4_4"
        Me.optJ4_4.Size = New System.Drawing.Size(97, 17)
        Me.optJ4_4.TabIndex = 10
        Me.optJ4_4.Text = "4. 15개 이상"
        Me.optJ4_4.UseVisualStyleBackColor = False
        '
        'optJ4_3
        '
        Me.optJ4_3.AutoSize = True
        Me.optJ4_3.BackColor = System.Drawing.Color.Transparent
        Me.optJ4_3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ4_3.Location = New System.Drawing.Point(275, 1)
        Me.optJ4_3.Name = "optJ4_3"
        Me.optJ4_3.Size = New System.Drawing.Size(112, 17)
        Me.optJ4_3.TabIndex = 9
        Me.optJ4_3.Text = "3. 10개 ~ 14개"
        Me.optJ4_3.UseVisualStyleBackColor = False
        '
        'optJ4_2
        '
        Me.optJ4_2.AutoSize = True
        Me.optJ4_2.BackColor = System.Drawing.Color.Transparent
        Me.optJ4_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ4_2.Location = New System.Drawing.Point(171, 1)
        Me.optJ4_2.Name = "optJ4_2"
        Me.optJ4_2.Size = New System.Drawing.Size(98, 17)
        Me.optJ4_2.TabIndex = 8
        Me.optJ4_2.Text = "2. 5개 ~ 9개"
        Me.optJ4_2.UseVisualStyleBackColor = False
        '
        'optJ4_1
        '
        Me.optJ4_1.AutoSize = True
        Me.optJ4_1.BackColor = System.Drawing.Color.Transparent
        Me.optJ4_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ4_1.Location = New System.Drawing.Point(75, 1)
        Me.optJ4_1.Name = "optJ4_1"
        Me.optJ4_1.Size = New System.Drawing.Size(90, 17)
        Me.optJ4_1.TabIndex = 7
        Me.optJ4_1.Text = "1. 5개 미만"
        Me.optJ4_1.UseVisualStyleBackColor = False
        '
        'optJ4_0
        '
        Me.optJ4_0.AutoSize = True
        Me.optJ4_0.BackColor = System.Drawing.Color.Transparent
        Me.optJ4_0.Checked = True
        Me.optJ4_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ4_0.Location = New System.Drawing.Point(3, 1)
        Me.optJ4_0.Name = "optJ4_0"
        Me.optJ4_0.Size = New System.Drawing.Size(66, 17)
        Me.optJ4_0.TabIndex = 6
        Me.optJ4_0.TabStop = True
        Me.optJ4_0.Text = "0. 없음"
        Me.optJ4_0.UseVisualStyleBackColor = False
        '
        'LabelX108
        '
        Me.LabelX108.AutoSize = True
        Me.LabelX108.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX108.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX108.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX108.ForeColor = System.Drawing.Color.Black
        Me.LabelX108.Location = New System.Drawing.Point(13, 235)
        Me.LabelX108.Name = "LabelX108"
        Me.LabelX108.Size = New System.Drawing.Size(224, 19)
        Me.LabelX108.TabIndex = 115
        Me.LabelX108.Text = "1.특수 처치(해당 항목에 모두 체크)"
        '
        'K1iSub2Panel
        '
        Me.K1iSub2Panel.BackColor = System.Drawing.Color.White
        Me.K1iSub2Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K1iSub2Panel.Controls.Add(Me.optK1i2_1)
        Me.K1iSub2Panel.Controls.Add(Me.optK1i2_0)
        Me.K1iSub2Panel.Enabled = False
        Me.K1iSub2Panel.Location = New System.Drawing.Point(452, 345)
        Me.K1iSub2Panel.Name = "pnlK1i_2"
        Me.K1iSub2Panel.Size = New System.Drawing.Size(153, 22)
        Me.K1iSub2Panel.TabIndex = 18
        '
        'optK1i2_1
        '
        Me.optK1i2_1.AutoSize = True
        Me.optK1i2_1.BackColor = System.Drawing.Color.Transparent
        Me.optK1i2_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optK1i2_1.Location = New System.Drawing.Point(92, 1)
        Me.optK1i2_1.Name = "optK1i2_1"
        Me.optK1i2_1.Size = New System.Drawing.Size(53, 17)
        Me.optK1i2_1.TabIndex = 4
        Me.optK1i2_1.Text = "1. 예"
        Me.optK1i2_1.UseVisualStyleBackColor = False
        '
        'optK1i2_0
        '
        Me.optK1i2_0.AutoSize = True
        Me.optK1i2_0.BackColor = System.Drawing.Color.Transparent
        Me.optK1i2_0.Checked = True
        Me.optK1i2_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optK1i2_0.Location = New System.Drawing.Point(3, 1)
        Me.optK1i2_0.Name = "optK1i2_0"
        Me.optK1i2_0.Size = New System.Drawing.Size(79, 17)
        Me.optK1i2_0.TabIndex = 3
        Me.optK1i2_0.TabStop = True
        Me.optK1i2_0.Text = "0. 아니오"
        Me.optK1i2_0.UseVisualStyleBackColor = False
        '
        'ChecklistK1ItemA
        '
        Me.ChecklistK1ItemA.AutoSize = True
        Me.ChecklistK1ItemA.BackColor = System.Drawing.Color.Transparent
        Me.ChecklistK1ItemA.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ChecklistK1ItemA.Location = New System.Drawing.Point(35, 258)
        Me.ChecklistK1ItemA.Name = "chkK1_a"
        Me.ChecklistK1ItemA.Size = New System.Drawing.Size(167, 17)
        Me.ChecklistK1ItemA.TabIndex = 5
        Me.ChecklistK1ItemA.Text = "a. 정맥주사에 의한 투약"
        Me.ChecklistK1ItemA.UseVisualStyleBackColor = False
        '
        'LabelX16
        '
        Me.LabelX16.AutoSize = True
        Me.LabelX16.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX16.ForeColor = System.Drawing.Color.Black
        Me.LabelX16.Location = New System.Drawing.Point(13, 165)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(499, 19)
        Me.LabelX16.TabIndex = 217
        Me.LabelX16.Text = "4.복용한 의약품 수( 지난 7일 동안 매일 복용한 의약품 수를 기재(제품명 기준)  )"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label47.Location = New System.Drawing.Point(373, 348)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(73, 14)
        Me.Label47.TabIndex = 227
        Me.Label47.Text = "i-2 병원용"
        '
        'LabelX31
        '
        Me.LabelX31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX31.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        '
        '
        '
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.FontBold = True
        Me.LabelX31.ForeColor = System.Drawing.Color.Blue
        Me.LabelX31.Location = New System.Drawing.Point(1, 213)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(901, 16)
        Me.LabelX31.TabIndex = 112
        Me.LabelX31.Text = "  K. 특수 처치 및 전문재활 치료"
        '
        'ChecklistK1ItemE
        '
        Me.ChecklistK1ItemE.AutoSize = True
        Me.ChecklistK1ItemE.BackColor = System.Drawing.Color.Transparent
        Me.ChecklistK1ItemE.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ChecklistK1ItemE.Location = New System.Drawing.Point(35, 302)
        Me.ChecklistK1ItemE.Name = "chkK1_e"
        Me.ChecklistK1ItemE.Size = New System.Drawing.Size(94, 17)
        Me.ChecklistK1ItemE.TabIndex = 9
        Me.ChecklistK1ItemE.Text = "e. 산소요법"
        Me.ChecklistK1ItemE.UseVisualStyleBackColor = False
        '
        'LabelX12
        '
        Me.LabelX12.AutoSize = True
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX12.ForeColor = System.Drawing.Color.Black
        Me.LabelX12.Location = New System.Drawing.Point(13, 69)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(752, 19)
        Me.LabelX12.TabIndex = 213
        Me.LabelX12.Text = "2. 행동심리증상에 대한 약물 치료 여부( 망상, 환각, 초조-공격성, 탈억제, 케" &
    "어에 대한 저항, 배회에 대한 약물 치료 여부 )"
        '
        'ChecklistK1ItemB
        '
        Me.ChecklistK1ItemB.AutoSize = True
        Me.ChecklistK1ItemB.BackColor = System.Drawing.Color.Transparent
        Me.ChecklistK1ItemB.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ChecklistK1ItemB.Location = New System.Drawing.Point(35, 279)
        Me.ChecklistK1ItemB.Name = "chkK1_b"
        Me.ChecklistK1ItemB.Size = New System.Drawing.Size(141, 17)
        Me.ChecklistK1ItemB.TabIndex = 6
        Me.ChecklistK1ItemB.Text = "b. 배뇨관련 루 관리"
        Me.ChecklistK1ItemB.UseVisualStyleBackColor = False
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.White
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Controls.Add(Me.optJ3_1)
        Me.Panel39.Controls.Add(Me.optJ3_0)
        Me.Panel39.Location = New System.Drawing.Point(37, 137)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(153, 22)
        Me.Panel39.TabIndex = 3
        '
        'optJ3_1
        '
        Me.optJ3_1.AutoSize = True
        Me.optJ3_1.BackColor = System.Drawing.Color.Transparent
        Me.optJ3_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ3_1.Location = New System.Drawing.Point(92, 1)
        Me.optJ3_1.Name = "optJ3_1"
        Me.optJ3_1.Size = New System.Drawing.Size(53, 17)
        Me.optJ3_1.TabIndex = 4
        Me.optJ3_1.Text = "1. 예"
        Me.optJ3_1.UseVisualStyleBackColor = False
        '
        'optJ3_0
        '
        Me.optJ3_0.AutoSize = True
        Me.optJ3_0.BackColor = System.Drawing.Color.Transparent
        Me.optJ3_0.Checked = True
        Me.optJ3_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ3_0.Location = New System.Drawing.Point(3, 1)
        Me.optJ3_0.Name = "optJ3_0"
        Me.optJ3_0.Size = New System.Drawing.Size(79, 17)
        Me.optJ3_0.TabIndex = 3
        Me.optJ3_0.TabStop = True
        Me.optJ3_0.Text = "0. 아니오"
        Me.optJ3_0.UseVisualStyleBackColor = False
        '
        'ChecklistK1ItemI
        '
        Me.ChecklistK1ItemI.AutoSize = True
        Me.ChecklistK1ItemI.BackColor = System.Drawing.Color.Transparent
        Me.ChecklistK1ItemI.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ChecklistK1ItemI.Location = New System.Drawing.Point(35, 348)
        Me.ChecklistK1ItemI.Name = "chkK1_i"
        Me.ChecklistK1ItemI.Size = New System.Drawing.Size(102, 17)
        Me.ChecklistK1ItemI.TabIndex = 16
        Me.ChecklistK1ItemI.Text = "i. 인공호흡기"
        Me.ChecklistK1ItemI.UseVisualStyleBackColor = False
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.White
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Controls.Add(Me.optJ2_1)
        Me.Panel38.Controls.Add(Me.optJ2_0)
        Me.Panel38.Location = New System.Drawing.Point(37, 89)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(153, 22)
        Me.Panel38.TabIndex = 2
        '
        'optJ2_1
        '
        Me.optJ2_1.AutoSize = True
        Me.optJ2_1.BackColor = System.Drawing.Color.Transparent
        Me.optJ2_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ2_1.Location = New System.Drawing.Point(92, 1)
        Me.optJ2_1.Name = "optJ2_1"
        Me.optJ2_1.Size = New System.Drawing.Size(53, 17)
        Me.optJ2_1.TabIndex = 4
        Me.optJ2_1.Text = "1. 예"
        Me.optJ2_1.UseVisualStyleBackColor = False
        '
        'optJ2_0
        '
        Me.optJ2_0.AutoSize = True
        Me.optJ2_0.BackColor = System.Drawing.Color.Transparent
        Me.optJ2_0.Checked = True
        Me.optJ2_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ2_0.Location = New System.Drawing.Point(3, 1)
        Me.optJ2_0.Name = "optJ2_0"
        Me.optJ2_0.Size = New System.Drawing.Size(79, 17)
        Me.optJ2_0.TabIndex = 3
        Me.optJ2_0.TabStop = True
        Me.optJ2_0.Text = "0. 아니오"
        Me.optJ2_0.UseVisualStyleBackColor = False
        '
        'K1iSub1Panel
        '
        Me.K1iSub1Panel.BackColor = System.Drawing.Color.White
        Me.K1iSub1Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K1iSub1Panel.Controls.Add(Me.optK1i1_1)
        Me.K1iSub1Panel.Controls.Add(Me.optK1i1_0)
        Me.K1iSub1Panel.Enabled = False
        Me.K1iSub1Panel.Location = New System.Drawing.Point(214, 345)
        Me.K1iSub1Panel.Name = "pnlK1i_1"
        Me.K1iSub1Panel.Size = New System.Drawing.Size(153, 22)
        Me.K1iSub1Panel.TabIndex = 17
        '
        'optK1i1_1
        '
        Me.optK1i1_1.AutoSize = True
        Me.optK1i1_1.BackColor = System.Drawing.Color.Transparent
        Me.optK1i1_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optK1i1_1.Location = New System.Drawing.Point(92, 1)
        Me.optK1i1_1.Name = "optK1i1_1"
        Me.optK1i1_1.Size = New System.Drawing.Size(53, 17)
        Me.optK1i1_1.TabIndex = 4
        Me.optK1i1_1.Text = "1. 예"
        Me.optK1i1_1.UseVisualStyleBackColor = False
        '
        'optK1i1_0
        '
        Me.optK1i1_0.AutoSize = True
        Me.optK1i1_0.BackColor = System.Drawing.Color.Transparent
        Me.optK1i1_0.Checked = True
        Me.optK1i1_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optK1i1_0.Location = New System.Drawing.Point(3, 1)
        Me.optK1i1_0.Name = "optK1i1_0"
        Me.optK1i1_0.Size = New System.Drawing.Size(79, 17)
        Me.optK1i1_0.TabIndex = 3
        Me.optK1i1_0.TabStop = True
        Me.optK1i1_0.Text = "0. 아니오"
        Me.optK1i1_0.UseVisualStyleBackColor = False
        '
        'LabelX15
        '
        Me.LabelX15.AutoSize = True
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX15.ForeColor = System.Drawing.Color.Black
        Me.LabelX15.Location = New System.Drawing.Point(13, 117)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(173, 19)
        Me.LabelX15.TabIndex = 215
        Me.LabelX15.Text = "3. 치매관련 약제 투여 여부"
        '
        'ChecklistK1ItemJ
        '
        Me.ChecklistK1ItemJ.AutoSize = True
        Me.ChecklistK1ItemJ.BackColor = System.Drawing.Color.Transparent
        Me.ChecklistK1ItemJ.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ChecklistK1ItemJ.Location = New System.Drawing.Point(35, 371)
        Me.ChecklistK1ItemJ.Name = "chkK1_j"
        Me.ChecklistK1ItemJ.Size = New System.Drawing.Size(115, 17)
        Me.ChecklistK1ItemJ.TabIndex = 19
        Me.ChecklistK1ItemJ.Text = "j. 중심정맥영양"
        Me.ChecklistK1ItemJ.UseVisualStyleBackColor = False
        '
        'ChecklistK1ItemC
        '
        Me.ChecklistK1ItemC.AutoSize = True
        Me.ChecklistK1ItemC.BackColor = System.Drawing.Color.Transparent
        Me.ChecklistK1ItemC.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ChecklistK1ItemC.Location = New System.Drawing.Point(182, 279)
        Me.ChecklistK1ItemC.Name = "chkK1_c"
        Me.ChecklistK1ItemC.Size = New System.Drawing.Size(141, 17)
        Me.ChecklistK1ItemC.TabIndex = 7
        Me.ChecklistK1ItemC.Text = "c. 배변관련 루 관리"
        Me.ChecklistK1ItemC.UseVisualStyleBackColor = False
        '
        'LabelX110
        '
        Me.LabelX110.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX110.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX110.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX110.Location = New System.Drawing.Point(553, 400)
        Me.LabelX110.Name = "LabelX110"
        Me.LabelX110.Size = New System.Drawing.Size(19, 20)
        Me.LabelX110.TabIndex = 130
        Me.LabelX110.Text = "일"
        '
        'txtK2
        '
        '
        '
        '
        Me.txtK2.Border.Class = "TextBoxBorder"
        Me.txtK2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtK2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtK2.ForeColor = System.Drawing.Color.Red
        Me.txtK2.Location = New System.Drawing.Point(511, 397)
        Me.txtK2.MaxLength = 3
        Me.txtK2.Name = "txtK2"
        Me.txtK2.PreventEnterBeep = True
        Me.txtK2.Size = New System.Drawing.Size(41, 22)
        Me.txtK2.TabIndex = 21
        Me.txtK2.Tag = ""
        Me.txtK2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtK2.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label46.Location = New System.Drawing.Point(135, 349)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(73, 14)
        Me.Label46.TabIndex = 225
        Me.Label46.Text = "i-1 개인용"
    End Sub

End Class
End Namespace
