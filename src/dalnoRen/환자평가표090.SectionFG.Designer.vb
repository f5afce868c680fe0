Namespace dalnoRen
Partial Public Class 환자평가표090
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        pnlMain_FG.Controls.Add(Label22)
        pnlMain_FG.Controls.Add(CheckF2B)
        pnlMain_FG.Controls.Add(Group1CheckG)
        pnlMain_FG.Controls.Add(Section1CheckAa)
        pnlMain_FG.Controls.Add(Group1CheckF)
        pnlMain_FG.Controls.Add(CheckF1P)
        pnlMain_FG.Controls.Add(Group1aPanel2)
        pnlMain_FG.Controls.Add(Section1CheckZ)
        pnlMain_FG.Controls.Add(Label21)
        pnlMain_FG.Controls.Add(CheckF2C)
        pnlMain_FG.Controls.Add(LabelX78)
        pnlMain_FG.Controls.Add(CheckG1A)
        pnlMain_FG.Controls.Add(LabelX27)
        pnlMain_FG.Controls.Add(LabelX83)
        pnlMain_FG.Controls.Add(Section1CheckY)
        pnlMain_FG.Controls.Add(CheckG1B)
        pnlMain_FG.Controls.Add(CheckF1O)
        pnlMain_FG.Controls.Add(CheckG1C)
        pnlMain_FG.Controls.Add(Section1CheckX)
        pnlMain_FG.Controls.Add(CheckG1D)
        pnlMain_FG.Controls.Add(CheckF2D)
        pnlMain_FG.Controls.Add(CheckG1E)
        pnlMain_FG.Controls.Add(Label17)
        pnlMain_FG.Controls.Add(LabelX79)
        pnlMain_FG.Controls.Add(CheckF1N)
        pnlMain_FG.Controls.Add(LabelX80)
        pnlMain_FG.Controls.Add(Label19)
        pnlMain_FG.Controls.Add(CheckF2E)
        pnlMain_FG.Controls.Add(Label18)
        pnlMain_FG.Controls.Add(CheckF1M)
        pnlMain_FG.Controls.Add(Label16)
        pnlMain_FG.Controls.Add(CheckF2F)
        pnlMain_FG.Controls.Add(Label15)
        pnlMain_FG.Controls.Add(CheckF1L)
        pnlMain_FG.Controls.Add(CheckF2G)
        pnlMain_FG.Controls.Add(chkF1_a)
        pnlMain_FG.Controls.Add(CheckF1K)
        pnlMain_FG.Controls.Add(SectionF1DateInput2)
        pnlMain_FG.Controls.Add(CheckF2H)
        pnlMain_FG.Controls.Add(SectionF1CheckB)
        pnlMain_FG.Controls.Add(CheckF1J)
        pnlMain_FG.Controls.Add(SectionF1CheckC)
        pnlMain_FG.Controls.Add(CheckF1I)
        pnlMain_FG.Controls.Add(SectionF1CheckD)
        pnlMain_FG.Controls.Add(SectionF1CheckE)
        pnlMain_FG.Controls.Add(SectionF1CheckG)
        pnlMain_FG.Controls.Add(SectionF1CheckF)
        pnlMain_FG.DisabledBackColor = System.Drawing.Color.Empty
        pnlMain_FG.Dock = System.Windows.Forms.DockStyle.Fill
        pnlMain_FG.Location = New System.Drawing.Point(0, 26)
        pnlMain_FG.Name = "pnlMain_FG"
        pnlMain_FG.Padding = New System.Windows.Forms.Padding(1)
        pnlMain_FG.Size = New System.Drawing.Size(816, 725)
        pnlMain_FG.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer))
        pnlMain_FG.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        pnlMain_FG.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        pnlMain_FG.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        pnlMain_FG.Style.GradientAngle = 90
        pnlMain_FG.TabIndex = 13
        pnlMain_FG.TabItem = tabiFG
        'CheckF1T
        CheckF1T.AutoSize = True
        CheckF1T.BackColor = System.Drawing.Color.Transparent
        CheckF1T.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        CheckF1T.Location = New System.Drawing.Point(423, 225)
        CheckF1T.Name = "chkF1_t"
        CheckF1T.Size = New System.Drawing.Size(289, 17)
        CheckF1T.TabIndex = 26
        CheckF1T.Text = "t. 중추 신경계통의 비정형바이러스 감염(A81)"
        CheckF1T.UseVisualStyleBackColor = False
        'CheckF1H
        CheckF1H.AutoSize = True
        CheckF1H.BackColor = System.Drawing.Color.Transparent
        CheckF1H.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        CheckF1H.Location = New System.Drawing.Point(696, 149)
        CheckF1H.Name = "chkF1_h"
        CheckF1H.Size = New System.Drawing.Size(94, 17)
        CheckF1H.TabIndex = 14
        CheckF1H.Text = "h. 뇌성마비"
        CheckF1H.UseVisualStyleBackColor = False
        'CheckF1R
        CheckF1R.AutoSize = True
        CheckF1R.BackColor = System.Drawing.Color.Transparent
        CheckF1R.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        CheckF1R.Location = New System.Drawing.Point(287, 206)
        CheckF1R.Name = "chkF1_r"
        CheckF1R.Size = New System.Drawing.Size(508, 17)
        CheckF1R.TabIndex = 24
        CheckF1R.Text = "r. 달리 분류된 질환에서의 일차적으로 중추신경계통에 영향을 주는 전신 위축(G13)"
        CheckF1R.UseVisualStyleBackColor = False
        'Group2cPanel
        Group2cPanel.BackColor = System.Drawing.Color.White
        Group2cPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Group2cPanel.Controls.Add(optG2c_1)
        Group2cPanel.Controls.Add(optG2c_0)
        Group2cPanel.Enabled = False
        Group2cPanel.Location = New System.Drawing.Point(149, 604)
        Group2cPanel.Name = "pnlG2c"
        Group2cPanel.Size = New System.Drawing.Size(153, 22)
        Group2cPanel.TabIndex = 56
        'optG2c_1
        optG2c_1.AutoSize = True
        optG2c_1.BackColor = System.Drawing.Color.Transparent
        optG2c_1.Font = New System.Drawing.Font("굴림", 10.0!)
        optG2c_1.Location = New System.Drawing.Point(92, 1)
        optG2c_1.Name = "optG2c_1"
        optG2c_1.Size = New System.Drawing.Size(57, 18)
        optG2c_1.TabIndex = 4
        optG2c_1.Text = "1. 예"
        optG2c_1.UseVisualStyleBackColor = False
        'optG2c_0
        optG2c_0.AutoSize = True
        optG2c_0.BackColor = System.Drawing.Color.Transparent
        optG2c_0.Checked = True
        optG2c_0.Font = New System.Drawing.Font("굴림", 10.0!)
        optG2c_0.Location = New System.Drawing.Point(3, 1)
        optG2c_0.Name = "optG2c_0"
        optG2c_0.Size = New System.Drawing.Size(85, 18)
        optG2c_0.TabIndex = 3
        optG2c_0.TabStop = True
        optG2c_0.Text = "0. 아니오"
        optG2c_0.UseVisualStyleBackColor = False
        'txtF1a2b_1
        txtF1a2b_1.Border.Class = "TextBoxBorder"
        txtF1a2b_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        txtF1a2b_1.Enabled = False
        txtF1a2b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        txtF1a2b_1.ForeColor = System.Drawing.Color.Red
        txtF1a2b_1.Location = New System.Drawing.Point(316, 124)
        txtF1a2b_1.MaxLength = 3
        txtF1a2b_1.Name = "txtF1a2b_1"
        txtF1a2b_1.PreventEnterBeep = True
        txtF1a2b_1.Size = New System.Drawing.Size(40, 22)
        txtF1a2b_1.TabIndex = 6
        txtF1a2b_1.Tag = ""
        txtF1a2b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtF1a2b_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        'btnG3a
        btnG3a.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnG3a.BackColor = System.Drawing.Color.DarkGoldenrod
        btnG3a.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        btnG3a.Location = New System.Drawing.Point(431, 625)
        btnG3a.Name = "btnG3a"
        btnG3a.Size = New System.Drawing.Size(25, 23)
        btnG3a.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        btnG3a.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        btnG3a.SymbolSize = 13.0!
        btnG3a.TabIndex = 244
        btnG3a.TabStop = False
        btnG3a.Tag = "Select"
        btnG3a.TextColor = System.Drawing.Color.White
        'LabelX28
        LabelX28.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX28.Dock = System.Windows.Forms.DockStyle.Top
        LabelX28.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        LabelX28.FontBold = True
        LabelX28.ForeColor = System.Drawing.Color.Blue
        LabelX28.Location = New System.Drawing.Point(1, 1)
        LabelX28.Name = "LabelX28"
        LabelX28.Size = New System.Drawing.Size(814, 16)
        LabelX28.TabIndex = 167
        LabelX28.Text = "  F. 질 병 진 단"
        'btnG3b
        btnG3b.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnG3b.BackColor = System.Drawing.Color.DarkGoldenrod
        btnG3b.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        btnG3b.Location = New System.Drawing.Point(431, 651)
        btnG3b.Name = "btnG3b"
        btnG3b.Size = New System.Drawing.Size(25, 23)
        btnG3b.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        btnG3b.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        btnG3b.SymbolSize = 13.0!
        btnG3b.TabIndex = 243
        btnG3b.TabStop = False
        btnG3b.Tag = "Select"
        btnG3b.TextColor = System.Drawing.Color.White
        'Section1a1aPanel
        Section1a1aPanel.BackColor = System.Drawing.Color.White
        Section1a1aPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Section1a1aPanel.Controls.Add(optF1a1a_1)
        Section1a1aPanel.Controls.Add(optF1a1a_0)
        Section1a1aPanel.Enabled = False
        Section1a1aPanel.Location = New System.Drawing.Point(340, 55)
        Section1a1aPanel.Name = "pnlF1a1a"
        Section1a1aPanel.Size = New System.Drawing.Size(153, 20)
        Section1a1aPanel.TabIndex = 2
        'optF1a1a_1
        optF1a1a_1.AutoSize = True
        optF1a1a_1.BackColor = System.Drawing.Color.Transparent
        optF1a1a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        optF1a1a_1.Location = New System.Drawing.Point(94, 0)
        optF1a1a_1.Name = "optF1a1a_1"
        optF1a1a_1.Size = New System.Drawing.Size(57, 18)
        optF1a1a_1.TabIndex = 4
        optF1a1a_1.Text = "1. 예"
        optF1a1a_1.UseVisualStyleBackColor = False
        'optF1a1a_0
        optF1a1a_0.AutoSize = True
        optF1a1a_0.BackColor = System.Drawing.Color.Transparent
        optF1a1a_0.Checked = True
        optF1a1a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        optF1a1a_0.Location = New System.Drawing.Point(3, 0)
        optF1a1a_0.Name = "optF1a1a_0"
        optF1a1a_0.Size = New System.Drawing.Size(85, 18)
        optF1a1a_0.TabIndex = 3
        optF1a1a_0.TabStop = True
        optF1a1a_0.Text = "0. 아니오"
        optF1a1a_0.UseVisualStyleBackColor = False
        'Panel23
        Panel23.BackColor = System.Drawing.Color.White
        Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel23.Controls.Add(optG3b_2)
        Panel23.Controls.Add(optG3b_0)
        Panel23.Controls.Add(optG3b_1)
        Panel23.Location = New System.Drawing.Point(459, 651)
        Panel23.Name = "Panel23"
        Panel23.Size = New System.Drawing.Size(254, 22)
        Panel23.TabIndex = 58
        'optG3b_2
        optG3b_2.AutoSize = True
        optG3b_2.BackColor = System.Drawing.Color.Transparent
        optG3b_2.Font = New System.Drawing.Font("굴림", 10.0!)
        optG3b_2.Location = New System.Drawing.Point(147, 1)
        optG3b_2.Name = "optG3b_2"
        optG3b_2.Size = New System.Drawing.Size(99, 18)
        optG3b_2.TabIndex = 5
        optG3b_2.Text = "2. 확인불가"
        optG3b_2.UseVisualStyleBackColor = False
        'optG3b_0
        optG3b_0.AutoSize = True
        optG3b_0.BackColor = System.Drawing.Color.Transparent
        optG3b_0.Checked = True
        optG3b_0.Font = New System.Drawing.Font("굴림", 10.0!)
        optG3b_0.Location = New System.Drawing.Point(3, 1)
        optG3b_0.Name = "optG3b_0"
        optG3b_0.Size = New System.Drawing.Size(85, 18)
        optG3b_0.TabIndex = 3
        optG3b_0.TabStop = True
        optG3b_0.Text = "0. 아니오"
        optG3b_0.UseVisualStyleBackColor = False
        'optG3b_1
        optG3b_1.AutoSize = True
        optG3b_1.BackColor = System.Drawing.Color.Transparent
        optG3b_1.Font = New System.Drawing.Font("굴림", 10.0!)
        optG3b_1.Location = New System.Drawing.Point(89, 1)
        optG3b_1.Name = "optG3b_1"
        optG3b_1.Size = New System.Drawing.Size(57, 18)
        optG3b_1.TabIndex = 4
        optG3b_1.Text = "1. 예"
        optG3b_1.UseVisualStyleBackColor = False
        'Panel19
        Panel19.BackColor = System.Drawing.Color.White
        Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel19.Controls.Add(optG3a_2)
        Panel19.Controls.Add(optG3a_0)
        Panel19.Controls.Add(optG3a_1)
        Panel19.Location = New System.Drawing.Point(459, 625)
        Panel19.Name = "Panel19"
        Panel19.Size = New System.Drawing.Size(254, 22)
        Panel19.TabIndex = 57
        'optG3a_2
        optG3a_2.AutoSize = True
        optG3a_2.BackColor = System.Drawing.Color.Transparent
        optG3a_2.Font = New System.Drawing.Font("굴림", 10.0!)
        optG3a_2.Location = New System.Drawing.Point(148, 1)
        optG3a_2.Name = "optG3a_2"
        optG3a_2.Size = New System.Drawing.Size(99, 18)
        optG3a_2.TabIndex = 5
        optG3a_2.Text = "2. 확인불가"
        optG3a_2.UseVisualStyleBackColor = False
        'optG3a_0
        optG3a_0.AutoSize = True
        optG3a_0.BackColor = System.Drawing.Color.Transparent
        optG3a_0.Checked = True
        optG3a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        optG3a_0.Location = New System.Drawing.Point(4, 1)
        optG3a_0.Name = "optG3a_0"
        optG3a_0.Size = New System.Drawing.Size(85, 18)
        optG3a_0.TabIndex = 3
        optG3a_0.TabStop = True
        optG3a_0.Text = "0. 아니오"
        optG3a_0.UseVisualStyleBackColor = False
        'optG3a_1
        optG3a_1.AutoSize = True
        optG3a_1.BackColor = System.Drawing.Color.Transparent
        optG3a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        optG3a_1.Location = New System.Drawing.Point(90, 1)
        optG3a_1.Name = "optG3a_1"
        optG3a_1.Size = New System.Drawing.Size(57, 18)
        optG3a_1.TabIndex = 4
        optG3a_1.Text = "1. 예"
        optG3a_1.UseVisualStyleBackColor = False
        'Section1a2aPanel
        Section1a2aPanel.BackColor = System.Drawing.Color.White
        Section1a2aPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Section1a2aPanel.Controls.Add(optF1a2a_1)
        Section1a2aPanel.Controls.Add(optF1a2a_0)
        Section1a2aPanel.Enabled = False
        Section1a2aPanel.Location = New System.Drawing.Point(506, 100)
        Section1a2aPanel.Name = "pnlF1a2a"
        Section1a2aPanel.Size = New System.Drawing.Size(153, 22)
        Section1a2aPanel.TabIndex = 5
        'optF1a2a_1
        optF1a2a_1.AutoSize = True
        optF1a2a_1.BackColor = System.Drawing.Color.Transparent
        optF1a2a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        optF1a2a_1.Location = New System.Drawing.Point(92, 1)
        optF1a2a_1.Name = "optF1a2a_1"
        optF1a2a_1.Size = New System.Drawing.Size(57, 18)
        optF1a2a_1.TabIndex = 4
        optF1a2a_1.Text = "1. 예"
        optF1a2a_1.UseVisualStyleBackColor = False
        'optF1a2a_0
        optF1a2a_0.AutoSize = True
        optF1a2a_0.BackColor = System.Drawing.Color.Transparent
        optF1a2a_0.Checked = True
        optF1a2a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        optF1a2a_0.Location = New System.Drawing.Point(3, 1)
        optF1a2a_0.Name = "optF1a2a_0"
        optF1a2a_0.Size = New System.Drawing.Size(85, 18)
        optF1a2a_0.TabIndex = 3
        optF1a2a_0.TabStop = True
        optF1a2a_0.Text = "0. 아니오"
        optF1a2a_0.UseVisualStyleBackColor = False
        'Label36
        Label36.AutoSize = True
        Label36.BackColor = System.Drawing.Color.Transparent
        Label36.Font = New System.Drawing.Font("굴림", 10.0!)
        Label36.Location = New System.Drawing.Point(97, 438)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(86, 14)
        Label36.TabIndex = 247
        Label36.Text = "a-1. 체온(°)"
        'Label48
        Label48.AutoSize = True
        Label48.BackColor = System.Drawing.Color.Transparent
        Label48.Font = New System.Drawing.Font("굴림", 10.0!)
        Label48.Location = New System.Drawing.Point(55, 105)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(415, 14)
        Label48.TabIndex = 252
        Label48.Text = "(2) a. 최근 3개월 이내에 헤모글로빈A1c(HbA1c)검사 실시 여부"
        'btnG1a_1
        btnG1a_1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnG1a_1.BackColor = System.Drawing.Color.DarkGoldenrod
        btnG1a_1.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        btnG1a_1.Location = New System.Drawing.Point(220, 434)
        btnG1a_1.Name = "btnG1a_1"
        btnG1a_1.Size = New System.Drawing.Size(25, 22)
        btnG1a_1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        btnG1a_1.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        btnG1a_1.SymbolSize = 13.0!
        btnG1a_1.TabIndex = 246
        btnG1a_1.TabStop = False
        btnG1a_1.Tag = "Select"
        btnG1a_1.TextColor = System.Drawing.Color.White
        'LabelX68
        LabelX68.AutoSize = True
        LabelX68.BackColor = System.Drawing.Color.Transparent
        LabelX68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX68.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        LabelX68.ForeColor = System.Drawing.Color.Black
        LabelX68.Location = New System.Drawing.Point(14, 20)
        LabelX68.Name = "LabelX68"
        LabelX68.Size = New System.Drawing.Size(197, 19)
        LabelX68.TabIndex = 165
        LabelX68.Text = "1. 질병(해당 항목에 모두 체크)"
        'Label32
        Label32.AutoSize = True
        Label32.BackColor = System.Drawing.Color.Transparent
        Label32.Font = New System.Drawing.Font("굴림", 10.0!)
        Label32.Location = New System.Drawing.Point(106, 656)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(327, 14)
        Label32.TabIndex = 245
        Label32.Text = "b. 지난 31일에서 180일 사이에 낙상 있었습니까? "
        'btnF1a2a
        btnF1a2a.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnF1a2a.BackColor = System.Drawing.Color.DarkGoldenrod
        btnF1a2a.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        btnF1a2a.Location = New System.Drawing.Point(475, 100)
        btnF1a2a.Name = "btnF1a2a"
        btnF1a2a.Size = New System.Drawing.Size(25, 22)
        btnF1a2a.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        btnF1a2a.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        btnF1a2a.SymbolSize = 13.0!
        btnF1a2a.TabIndex = 251
        btnF1a2a.TabStop = False
        btnF1a2a.Tag = "Select"
        btnF1a2a.TextColor = System.Drawing.Color.White
        'Label30
        Label30.AutoSize = True
        Label30.BackColor = System.Drawing.Color.Transparent
        Label30.Font = New System.Drawing.Font("굴림", 10.0!)
        Label30.Location = New System.Drawing.Point(106, 631)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(256, 14)
        Label30.TabIndex = 242
        Label30.Text = "a. 지난 30일 이내에 낙상 있었습니까? "
        'CheckF1U
        CheckF1U.AutoSize = True
        CheckF1U.BackColor = System.Drawing.Color.Transparent
        CheckF1U.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        CheckF1U.Location = New System.Drawing.Point(27, 244)
        CheckF1U.Name = "chkF1_u"
        CheckF1U.Size = New System.Drawing.Size(302, 17)
        CheckF1U.TabIndex = 27
        CheckF1U.Text = "u. 아급성 괴사성 뇌병증[리이 증후군](G31.81)"
        CheckF1U.UseVisualStyleBackColor = False
        'Label26
        Label26.AutoSize = True
        Label26.BackColor = System.Drawing.Color.Transparent
        Label26.Font = New System.Drawing.Font("굴림", 10.0!)
        Label26.Location = New System.Drawing.Point(148, 586)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(171, 14)
        Label26.TabIndex = 241
        Label26.Text = "(3) 얼굴 통증 (FPS) 등급"
        'Label45
        Label45.AutoSize = True
        Label45.BackColor = System.Drawing.Color.Transparent
        Label45.Font = New System.Drawing.Font("굴림", 10.0!)
        Label45.Location = New System.Drawing.Point(556, 81)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(133, 14)
        Label45.TabIndex = 250
        Label45.Text = "b-2 식후2시간 혈당"
        'Label25
        Label25.AutoSize = True
        Label25.BackColor = System.Drawing.Color.Transparent
        Label25.Font = New System.Drawing.Font("굴림", 10.0!)
        Label25.Location = New System.Drawing.Point(148, 564)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(172, 14)
        Label25.TabIndex = 240
        Label25.Text = "(2) 숫자 통증 (NRS) 등급"
        'CheckF1V
        CheckF1V.AutoSize = True
        CheckF1V.BackColor = System.Drawing.Color.Transparent
        CheckF1V.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        CheckF1V.Location = New System.Drawing.Point(423, 244)
        CheckF1V.Name = "chkF1_v"
        CheckF1V.Size = New System.Drawing.Size(241, 17)
        CheckF1V.TabIndex = 28
        CheckF1V.Text = "v. 후천성 면역결핍증(B20~B24,Z21)"
        CheckF1V.UseVisualStyleBackColor = False
        'Label24
        Label24.AutoSize = True
        Label24.BackColor = System.Drawing.Color.Transparent
        Label24.Font = New System.Drawing.Font("굴림", 10.0!)
        Label24.Location = New System.Drawing.Point(148, 541)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(170, 14)
        Label24.TabIndex = 239
        Label24.Text = "(1) 시각 통증 (VAS) 등급"
        'Label44
        Label44.AutoSize = True
        Label44.BackColor = System.Drawing.Color.Transparent
        Label44.Font = New System.Drawing.Font("굴림", 10.0!)
        Label44.Location = New System.Drawing.Point(314, 81)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(111, 14)
        Label44.TabIndex = 249
        Label44.Text = "b-1 공복시 혈당"
        'btnG2b
        btnG2b.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnG2b.BackColor = System.Drawing.Color.DarkGoldenrod
        btnG2b.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        btnG2b.Enabled = False
        btnG2b.Location = New System.Drawing.Point(114, 538)
        btnG2b.Name = "btnG2b"
        btnG2b.Size = New System.Drawing.Size(25, 23)
        btnG2b.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        btnG2b.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        btnG2b.SymbolSize = 13.0!
        btnG2b.TabIndex = 238
        btnG2b.TabStop = False
        btnG2b.Tag = "Select"
        btnG2b.TextColor = System.Drawing.Color.White
        'CheckF1W
        CheckF1W.AutoSize = True
        CheckF1W.BackColor = System.Drawing.Color.Transparent
        CheckF1W.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        CheckF1W.Location = New System.Drawing.Point(27, 263)
        CheckF1W.Name = "chkF1_w"
        CheckF1W.Size = New System.Drawing.Size(70, 17)
        CheckF1W.TabIndex = 29
        CheckF1W.Text = "w. 치매"
        CheckF1W.UseVisualStyleBackColor = False
        'txtG2b_3
        txtG2b_3.Border.Class = "TextBoxBorder"
        txtG2b_3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        txtG2b_3.Enabled = False
        txtG2b_3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        txtG2b_3.ForeColor = System.Drawing.Color.Red
        txtG2b_3.Location = New System.Drawing.Point(327, 584)
        txtG2b_3.MaxLength = 3
        txtG2b_3.Name = "txtG2b_3"
        txtG2b_3.PreventEnterBeep = True
        txtG2b_3.Size = New System.Drawing.Size(35, 22)
        txtG2b_3.TabIndex = 55
        txtG2b_3.Tag = ""
        txtG2b_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtG2b_3.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        'btnF1a1b_2
        btnF1a1b_2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnF1a1b_2.BackColor = System.Drawing.Color.DarkGoldenrod
        btnF1a1b_2.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        btnF1a1b_2.Location = New System.Drawing.Point(737, 80)
        btnF1a1b_2.Name = "btnF1a1b_2"
        btnF1a1b_2.Size = New System.Drawing.Size(25, 22)
        btnF1a1b_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        btnF1a1b_2.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        btnF1a1b_2.SymbolSize = 13.0!
        btnF1a1b_2.TabIndex = 248
        btnF1a1b_2.TabStop = False
        btnF1a1b_2.Tag = "Select"
        btnF1a1b_2.TextColor = System.Drawing.Color.White
        'txtG2b_2
        txtG2b_2.Border.Class = "TextBoxBorder"
        txtG2b_2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        txtG2b_2.Enabled = False
        txtG2b_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        txtG2b_2.ForeColor = System.Drawing.Color.Red
        txtG2b_2.Location = New System.Drawing.Point(327, 561)
        txtG2b_2.MaxLength = 3
        txtG2b_2.Name = "txtG2b_2"
        txtG2b_2.PreventEnterBeep = True
        txtG2b_2.Size = New System.Drawing.Size(35, 22)
        txtG2b_2.TabIndex = 54
        txtG2b_2.Tag = ""
        txtG2b_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtG2b_2.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        'CheckF1S
        CheckF1S.AutoSize = True
        CheckF1S.BackColor = System.Drawing.Color.Transparent
        CheckF1S.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        CheckF1S.Location = New System.Drawing.Point(27, 225)
        CheckF1S.Name = "chkF1_s"
        CheckF1S.Size = New System.Drawing.Size(392, 17)
        CheckF1S.TabIndex = 25
        CheckF1S.Text = "s. 진행성 핵상안근마비[스틸-리차드슨-올스제위스키](G23.1)"
        CheckF1S.UseVisualStyleBackColor = False
        'txtG2b_1
        txtG2b_1.Border.Class = "TextBoxBorder"
        txtG2b_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        txtG2b_1.Enabled = False
        txtG2b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        txtG2b_1.ForeColor = System.Drawing.Color.Red
        txtG2b_1.Location = New System.Drawing.Point(327, 538)
        txtG2b_1.MaxLength = 3
        txtG2b_1.Name = "txtG2b_1"
        txtG2b_1.PreventEnterBeep = True
        txtG2b_1.Size = New System.Drawing.Size(35, 22)
        txtG2b_1.TabIndex = 53
        txtG2b_1.Tag = ""
        txtG2b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtG2b_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        'btnF1a1b_1
        btnF1a1b_1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnF1a1b_1.BackColor = System.Drawing.Color.DarkGoldenrod
        btnF1a1b_1.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        btnF1a1b_1.Location = New System.Drawing.Point(513, 77)
        btnF1a1b_1.Name = "btnF1a1b_1"
        btnF1a1b_1.Size = New System.Drawing.Size(25, 22)
        btnF1a1b_1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        btnF1a1b_1.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        btnF1a1b_1.SymbolSize = 13.0!
        btnF1a1b_1.TabIndex = 247
        btnF1a1b_1.TabStop = False
        btnF1a1b_1.Tag = "Select"
        btnF1a1b_1.TextColor = System.Drawing.Color.White
        'txtG1a_1
        txtG1a_1.Border.Class = "TextBoxBorder"
        txtG1a_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        txtG1a_1.Enabled = False
        txtG1a_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        txtG1a_1.ForeColor = System.Drawing.Color.Red
        txtG1a_1.Location = New System.Drawing.Point(183, 434)
        txtG1a_1.MaxLength = 3
        txtG1a_1.Name = "txtG1a_1"
        txtG1a_1.PreventEnterBeep = True
        txtG1a_1.Size = New System.Drawing.Size(35, 22)
        txtG1a_1.TabIndex = 44
        txtG1a_1.Tag = ""
        txtG1a_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtG1a_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        'LabelX77
        LabelX77.AutoSize = True
        LabelX77.BackColor = System.Drawing.Color.Transparent
        LabelX77.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX77.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        LabelX77.ForeColor = System.Drawing.Color.Black
        LabelX77.Location = New System.Drawing.Point(14, 302)
        LabelX77.Name = "LabelX77"
        LabelX77.Size = New System.Drawing.Size(255, 19)
        LabelX77.TabIndex = 137
        LabelX77.Text = "2. 영양관련 장애(해당 항목에 모두 체크)"
        'Panel24
        Panel24.BackColor = System.Drawing.Color.White
        Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel24.Controls.Add(optG4_1)
        Panel24.Controls.Add(optG4_0)
        Panel24.Location = New System.Drawing.Point(109, 680)
        Panel24.Name = "Panel24"
        Panel24.Size = New System.Drawing.Size(153, 22)
        Panel24.TabIndex = 59
        'optG4_1
        optG4_1.AutoSize = True
        optG4_1.BackColor = System.Drawing.Color.Transparent
        optG4_1.Font = New System.Drawing.Font("굴림", 10.0!)
        optG4_1.Location = New System.Drawing.Point(93, 1)
        optG4_1.Name = "optG4_1"
        optG4_1.Size = New System.Drawing.Size(57, 18)
        optG4_1.TabIndex = 4
        optG4_1.Text = "1. 예"
        optG4_1.UseVisualStyleBackColor = False
        'optG4_0
        optG4_0.AutoSize = True
        optG4_0.BackColor = System.Drawing.Color.Transparent
        optG4_0.Checked = True
        optG4_0.Font = New System.Drawing.Font("굴림", 10.0!)
        optG4_0.Location = New System.Drawing.Point(3, 1)
        optG4_0.Name = "optG4_0"
        optG4_0.Size = New System.Drawing.Size(85, 18)
        optG4_0.TabIndex = 3
        optG4_0.TabStop = True
        optG4_0.Text = "0. 아니오"
        optG4_0.UseVisualStyleBackColor = False
        'Label31
        Label31.AutoSize = True
        Label31.BackColor = System.Drawing.Color.Transparent
        Label31.Font = New System.Drawing.Font("굴림", 10.0!)
        Label31.Location = New System.Drawing.Point(24, 609)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(114, 14)
        Label31.TabIndex = 219
        Label31.Text = "c. 암성통증 치료"
        'Label29
        Label29.AutoSize = True
        Label29.BackColor = System.Drawing.Color.Transparent
        Label29.Font = New System.Drawing.Font("굴림", 10.0!)
        Label29.Location = New System.Drawing.Point(368, 586)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(35, 14)
        Label29.TabIndex = 216
        Label29.Text = "단계"
        'txtF1a1b_2
        txtF1a1b_2.Border.Class = "TextBoxBorder"
        txtF1a1b_2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        txtF1a1b_2.Enabled = False
        txtF1a1b_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        txtF1a1b_2.ForeColor = System.Drawing.Color.Red
        txtF1a1b_2.Location = New System.Drawing.Point(695, 80)
        txtF1a1b_2.MaxLength = 3
        txtF1a1b_2.Name = "txtF1a1b_2"
        txtF1a1b_2.PreventEnterBeep = True
        txtF1a1b_2.Size = New System.Drawing.Size(40, 22)
        txtF1a1b_2.TabIndex = 4
        txtF1a1b_2.Tag = ""
        txtF1a1b_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtF1a1b_2.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        'Label28
        Label28.AutoSize = True
        Label28.BackColor = System.Drawing.Color.Transparent
        Label28.Font = New System.Drawing.Font("굴림", 10.0!)
        Label28.Location = New System.Drawing.Point(368, 564)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(21, 14)
        Label28.TabIndex = 215
        Label28.Text = "점"
        'CheckF2A
        CheckF2A.AutoSize = True
        CheckF2A.BackColor = System.Drawing.Color.Transparent
        CheckF2A.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        CheckF2A.Location = New System.Drawing.Point(27, 320)
        CheckF2A.Name = "chkF2_a"
        CheckF2A.Size = New System.Drawing.Size(152, 17)
        CheckF2A.TabIndex = 35
        CheckF2A.Text = "a. 콰시오르코르(E40)"
        CheckF2A.UseVisualStyleBackColor = False
        'Label27
        Label27.AutoSize = True
        Label27.BackColor = System.Drawing.Color.Transparent
        Label27.Font = New System.Drawing.Font("굴림", 10.0!)
        Label27.Location = New System.Drawing.Point(368, 541)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(21, 14)
        Label27.TabIndex = 214
        Label27.Text = "점"
        'txtF1a1b_1
        txtF1a1b_1.Border.Class = "TextBoxBorder"
        txtF1a1b_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        txtF1a1b_1.Enabled = False
        txtF1a1b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        txtF1a1b_1.ForeColor = System.Drawing.Color.Red
        txtF1a1b_1.Location = New System.Drawing.Point(431, 77)
        txtF1a1b_1.MaxLength = 3
        txtF1a1b_1.Name = "txtF1a1b_1"
        txtF1a1b_1.PreventEnterBeep = True
        txtF1a1b_1.Size = New System.Drawing.Size(40, 22)
        txtF1a1b_1.TabIndex = 3
        txtF1a1b_1.Tag = ""
        txtF1a1b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtF1a1b_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        'Label23
        Label23.AutoSize = True
        Label23.BackColor = System.Drawing.Color.Transparent
        Label23.Font = New System.Drawing.Font("굴림", 10.0!)
        Label23.Location = New System.Drawing.Point(24, 542)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(86, 14)
        Label23.TabIndex = 207
        Label23.Text = "b. 통증 강도"
        'CheckF1Q
        CheckF1Q.AutoSize = True
        CheckF1Q.BackColor = System.Drawing.Color.Transparent
        CheckF1Q.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        CheckF1Q.Location = New System.Drawing.Point(27, 206)
        CheckF1Q.Name = "chkF1_q"
        CheckF1Q.Size = New System.Drawing.Size(261, 17)
        CheckF1Q.TabIndex = 23
        CheckF1Q.Text = "q. 척수성 근육위축 및 관련 증후군(G12)"
        CheckF1Q.UseVisualStyleBackColor = False
        'Panel21
        Panel21.BackColor = System.Drawing.Color.White
        Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel21.Controls.Add(optG2a_2)
        Panel21.Controls.Add(optG2a_0)
        Panel21.Controls.Add(optG2a_1)
        Panel21.Location = New System.Drawing.Point(149, 515)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(494, 22)
        Panel21.TabIndex = 52
        'optG2a_2
        optG2a_2.AutoSize = True
        optG2a_2.BackColor = System.Drawing.Color.Transparent
        optG2a_2.Font = New System.Drawing.Font("굴림", 10.0!)
        optG2a_2.Location = New System.Drawing.Point(332, 1)
        optG2a_2.Name = "optG2a_2"
        optG2a_2.Size = New System.Drawing.Size(151, 18)
        optG2a_2.TabIndex = 5
        optG2a_2.Text = "2. 매일 통증이 있음"
        optG2a_2.UseVisualStyleBackColor = False
        'optG2a_0
        optG2a_0.AutoSize = True
        optG2a_0.BackColor = System.Drawing.Color.Transparent
        optG2a_0.Checked = True
        optG2a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        optG2a_0.Location = New System.Drawing.Point(4, 1)
        optG2a_0.Name = "optG2a_0"
        optG2a_0.Size = New System.Drawing.Size(104, 18)
        optG2a_0.TabIndex = 3
        optG2a_0.TabStop = True
        optG2a_0.Text = "0. 통증 없음"
        optG2a_0.UseVisualStyleBackColor = False
        'optG2a_1
        optG2a_1.AutoSize = True
        optG2a_1.BackColor = System.Drawing.Color.Transparent
        optG2a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        optG2a_1.Location = New System.Drawing.Point(114, 1)
        optG2a_1.Name = "optG2a_1"
        optG2a_1.Size = New System.Drawing.Size(212, 18)
        optG2a_1.TabIndex = 4
        optG2a_1.Text = "1. 통증은 있으나 매일은 아님"
        optG2a_1.UseVisualStyleBackColor = False
        'Section1CheckAb
        Section1CheckAb.AutoSize = True
        Section1CheckAb.BackColor = System.Drawing.Color.Transparent
        Section1CheckAb.Checked = True
        Section1CheckAb.CheckState = System.Windows.Forms.CheckState.Checked
        Section1CheckAb.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Section1CheckAb.Location = New System.Drawing.Point(135, 282)
        Section1CheckAb.Name = "chkF1_ab"
        Section1CheckAb.Size = New System.Drawing.Size(102, 17)
        Section1CheckAb.TabIndex = 34
        Section1CheckAb.Text = "ab. 해당없음"
        Section1CheckAb.UseVisualStyleBackColor = False
        'Label22
        Label22.AutoSize = True
        Label22.BackColor = System.Drawing.Color.Transparent
        Label22.Font = New System.Drawing.Font("굴림", 10.0!)
        Label22.Location = New System.Drawing.Point(24, 520)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(119, 14)
        Label22.TabIndex = 205
        Label22.Text = "a. 통증 발생 빈도"
        'CheckF2B
        CheckF2B.AutoSize = True
        CheckF2B.BackColor = System.Drawing.Color.Transparent
        CheckF2B.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        CheckF2B.Location = New System.Drawing.Point(244, 320)
        CheckF2B.Name = "chkF2_b"
        CheckF2B.Size = New System.Drawing.Size(156, 17)
        CheckF2B.TabIndex = 36
        CheckF2B.Text = "b. 영양성 소모증(E41)"
        CheckF2B.UseVisualStyleBackColor = False
        'Group1CheckG
        Group1CheckG.AutoSize = True
        Group1CheckG.BackColor = System.Drawing.Color.Transparent
        Group1CheckG.Checked = True
        Group1CheckG.CheckState = System.Windows.Forms.CheckState.Checked
        Group1CheckG.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Group1CheckG.Location = New System.Drawing.Point(27, 481)
        Group1CheckG.Name = "chkG1_g"
        Group1CheckG.Size = New System.Drawing.Size(120, 17)
        Group1CheckG.TabIndex = 51
        Group1CheckG.Text = "g. 해당사항없음"
        Group1CheckG.UseVisualStyleBackColor = False
        'Section1CheckAa
        Section1CheckAa.AutoSize = True
        Section1CheckAa.BackColor = System.Drawing.Color.Transparent
        Section1CheckAa.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Section1CheckAa.Location = New System.Drawing.Point(27, 282)
        Section1CheckAa.Name = "chkF1_aa"
        Section1CheckAa.Size = New System.Drawing.Size(76, 17)
        Section1CheckAa.TabIndex = 33
        Section1CheckAa.Text = "aa. 천식"
        Section1CheckAa.UseVisualStyleBackColor = False
        'Group1CheckF
        Group1CheckF.AutoSize = True
        Group1CheckF.BackColor = System.Drawing.Color.Transparent
        Group1CheckF.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Group1CheckF.Location = New System.Drawing.Point(454, 458)
        Group1CheckF.Name = "chkG1_f"
        Group1CheckF.Size = New System.Drawing.Size(243, 17)
        Group1CheckF.TabIndex = 50
        Group1CheckF.Text = "f. 출혈.감염 등의 문제로 인한 루 관리"
        Group1CheckF.UseVisualStyleBackColor = False
        'CheckF1P
        CheckF1P.AutoSize = True
        CheckF1P.BackColor = System.Drawing.Color.Transparent
        CheckF1P.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        CheckF1P.Location = New System.Drawing.Point(614, 187)
        CheckF1P.Name = "chkF1_p"
        CheckF1P.Size = New System.Drawing.Size(171, 17)
        CheckF1P.TabIndex = 22
        CheckF1P.Text = "p. 유전성 운동실조(G11)"
        CheckF1P.UseVisualStyleBackColor = False
        'Group1aPanel2
        Group1aPanel2.BackColor = System.Drawing.Color.White
        Group1aPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Group1aPanel2.Controls.Add(optG1a2_1)
        Group1aPanel2.Controls.Add(optG1a2_0)
        Group1aPanel2.Enabled = False
        Group1aPanel2.Location = New System.Drawing.Point(552, 434)
        Group1aPanel2.Name = "pnlG1a_2"
        Group1aPanel2.Size = New System.Drawing.Size(153, 22)
        Group1aPanel2.TabIndex = 45
        'optG1a2_1
        optG1a2_1.AutoSize = True
        optG1a2_1.BackColor = System.Drawing.Color.Transparent
        optG1a2_1.Font = New System.Drawing.Font("굴림", 10.0!)
        optG1a2_1.Location = New System.Drawing.Point(92, 1)
        optG1a2_1.Name = "optG1a2_1"
        optG1a2_1.Size = New System.Drawing.Size(57, 18)
        optG1a2_1.TabIndex = 4
        optG1a2_1.Text = "1. 예"
        optG1a2_1.UseVisualStyleBackColor = False
        'optG1a2_0
        optG1a2_0.AutoSize = True
        optG1a2_0.BackColor = System.Drawing.Color.Transparent
        optG1a2_0.Checked = True
        optG1a2_0.Font = New System.Drawing.Font("굴림", 10.0!)
        optG1a2_0.Location = New System.Drawing.Point(3, 1)
        optG1a2_0.Name = "optG1a2_0"
        optG1a2_0.Size = New System.Drawing.Size(85, 18)
        optG1a2_0.TabIndex = 3
        optG1a2_0.TabStop = True
        optG1a2_0.Text = "0. 아니오"
        optG1a2_0.UseVisualStyleBackColor = False
        'Section1CheckZ
        Section1CheckZ.AutoSize = True
        Section1CheckZ.BackColor = System.Drawing.Color.Transparent
        Section1CheckZ.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Section1CheckZ.Location = New System.Drawing.Point(423, 263)
        Section1CheckZ.Name = "chkF1_z"
        Section1CheckZ.Size = New System.Drawing.Size(145, 17)
        Section1CheckZ.TabIndex = 32
        Section1CheckZ.Text = "z. 만성폐색성폐질환"
        Section1CheckZ.UseVisualStyleBackColor = False
        'Label21
        Label21.AutoSize = True
        Label21.BackColor = System.Drawing.Color.Transparent
        Label21.Font = New System.Drawing.Font("굴림", 10.0!)
        Label21.Location = New System.Drawing.Point(253, 438)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(300, 14)
        Label21.TabIndex = 201
        Label21.Text = "a-2. 발열 원인을 찾는 검사와 처치 시행 여부 "
        'CheckF2C
        CheckF2C.AutoSize = True
        CheckF2C.BackColor = System.Drawing.Color.Transparent
        CheckF2C.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        CheckF2C.Location = New System.Drawing.Point(423, 320)
        CheckF2C.Name = "chkF2_c"
        CheckF2C.Size = New System.Drawing.Size(195, 17)
        CheckF2C.TabIndex = 37
        CheckF2C.Text = "c. 소모성 콰시오르코르(E42)"
        CheckF2C.UseVisualStyleBackColor = False
        'LabelX78
        LabelX78.AutoSize = True
        LabelX78.BackColor = System.Drawing.Color.Transparent
        LabelX78.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX78.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        LabelX78.ForeColor = System.Drawing.Color.Black
        LabelX78.Location = New System.Drawing.Point(14, 416)
        LabelX78.Name = "LabelX78"
        LabelX78.Size = New System.Drawing.Size(228, 19)
        LabelX78.TabIndex = 146
        LabelX78.Text = "1. 문제 상황(해당 항목에 모두 체크)"
        'CheckG1A
        CheckG1A.AutoSize = True
        CheckG1A.BackColor = System.Drawing.Color.Transparent
        CheckG1A.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        CheckG1A.Location = New System.Drawing.Point(27, 437)
        CheckG1A.Name = "chkG1_a"
        CheckG1A.Size = New System.Drawing.Size(55, 17)
        CheckG1A.TabIndex = 43
        CheckG1A.Text = "a. 열"
        CheckG1A.UseVisualStyleBackColor = False
        'LabelX27
        LabelX27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        LabelX27.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX27.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        LabelX27.FontBold = True
        LabelX27.ForeColor = System.Drawing.Color.Blue
        LabelX27.Location = New System.Drawing.Point(1, 397)
        LabelX27.Name = "LabelX27"
        LabelX27.Size = New System.Drawing.Size(813, 16)
        LabelX27.TabIndex = 103
        LabelX27.Text = "  G. 건 강 상 태"
        'LabelX83
        LabelX83.AutoSize = True
        LabelX83.BackColor = System.Drawing.Color.Transparent
        LabelX83.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX83.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
    End Sub

End Class
End Namespace
