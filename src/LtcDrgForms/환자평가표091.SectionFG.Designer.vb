Namespace dalnoRen
Partial Class 환자평가표091
    Inherits System.Windows.Forms.UserControl

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기는 사용하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        F1OptionH.Location = New System.Drawing.Point(696, 149)
        F1OptionH.Name = "chkF1_h"
        F1OptionH.Size = New System.Drawing.Size(94, 17)
        F1OptionH.TabIndex = 14
        F1OptionH.Text = "h. 뇌성마비"
        F1OptionH.UseVisualStyleBackColor = False
        '
        'F1OptionR
        '
        F1OptionR.AutoSize = True
        F1OptionR.BackColor = System.Drawing.Color.Transparent
        F1OptionR.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F1OptionR.Location = New System.Drawing.Point(287, 206)
        F1OptionR.Name = "chkF1_r"
        F1OptionR.Size = New System.Drawing.Size(508, 17)
        F1OptionR.TabIndex = 24
        F1OptionR.Text = "r. 달리 분류된 질환에서의 일차적으로 중추신경계통에 영향을 주는 전신 위축(G13)"
        F1OptionR.UseVisualStyleBackColor = False
        '
        'txtF1a2b_1
        '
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
        '
        'LabelX28
        '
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
        '
        'btnG3b
        '
        btnG3b.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnG3b.BackColor = System.Drawing.Color.DarkGoldenrod
        btnG3b.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        btnG3b.Location = New System.Drawing.Point(431, 653)
        btnG3b.Name = "btnG3b"
        btnG3b.Size = New System.Drawing.Size(25, 23)
        btnG3b.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        btnG3b.Symbol = ChrW(&HF002)
        btnG3b.SymbolSize = 13.0!
        btnG3b.TabIndex = 243
        btnG3b.TabStop = False
        btnG3b.Tag = "Select"
        btnG3b.TextColor = System.Drawing.Color.White
        '
        'pnlF1a1a
        '
        pnlF1a1a.BackColor = System.Drawing.Color.White
        pnlF1a1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        pnlF1a1a.Controls.Add(optF1a1a_1)
        pnlF1a1a.Controls.Add(optF1a1a_0)
        pnlF1a1a.Enabled = False
        pnlF1a1a.Location = New System.Drawing.Point(354, 55)
        pnlF1a1a.Name = "pnlF1a1a"
        pnlF1a1a.Size = New System.Drawing.Size(153, 20)
        pnlF1a1a.TabIndex = 2
        '
        'optF1a1a_1
        '
        optF1a1a_1.AutoSize = True
        optF1a1a_1.BackColor = System.Drawing.Color.Transparent
        optF1a1a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        optF1a1a_1.Location = New System.Drawing.Point(94, 0)
        optF1a1a_1.Name = "optF1a1a_1"
        optF1a1a_1.Size = New System.Drawing.Size(57, 18)
        optF1a1a_1.TabIndex = 4
        optF1a1a_1.Text = "1. 예"
        optF1a1a_1.UseVisualStyleBackColor = False
        '
        'optF1a1a_0
        '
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
        '
        'Panel23
        '
        Panel23.BackColor = System.Drawing.Color.White
        Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel23.Controls.Add(optG3b_2)
        Panel23.Controls.Add(optG3b_0)
        Panel23.Controls.Add(optG3b_1)
        Panel23.Location = New System.Drawing.Point(459, 653)
        Panel23.Name = "Panel23"
        Panel23.Size = New System.Drawing.Size(254, 22)
        Panel23.TabIndex = 58
        '
        'optG3b_2
        '
        optG3b_2.AutoSize = True
        optG3b_2.BackColor = System.Drawing.Color.Transparent
        optG3b_2.Font = New System.Drawing.Font("굴림", 10.0!)
        optG3b_2.Location = New System.Drawing.Point(147, 1)
        optG3b_2.Name = "optG3b_2"
        optG3b_2.Size = New System.Drawing.Size(99, 18)
        optG3b_2.TabIndex = 5
        optG3b_2.Text = "2. 확인불가"
        optG3b_2.UseVisualStyleBackColor = False
        '
        'optG3b_0
        '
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
        '
        'optG3b_1
        '
        optG3b_1.AutoSize = True
        optG3b_1.BackColor = System.Drawing.Color.Transparent
        optG3b_1.Font = New System.Drawing.Font("굴림", 10.0!)
        optG3b_1.Location = New System.Drawing.Point(89, 1)
        optG3b_1.Name = "optG3b_1"
        optG3b_1.Size = New System.Drawing.Size(57, 18)
        optG3b_1.TabIndex = 4
        optG3b_1.Text = "1. 예"
        optG3b_1.UseVisualStyleBackColor = False
        '
        'pnlF1a2a
        '
        pnlF1a2a.BackColor = System.Drawing.Color.White
        pnlF1a2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        pnlF1a2a.Controls.Add(optF1a2a_1)
        pnlF1a2a.Controls.Add(optF1a2a_0)
        pnlF1a2a.Enabled = False
        pnlF1a2a.Location = New System.Drawing.Point(506, 100)
        pnlF1a2a.Name = "pnlF1a2a"
        pnlF1a2a.Size = New System.Drawing.Size(153, 22)
        pnlF1a2a.TabIndex = 5
        '
        'optF1a2a_1
        '
        optF1a2a_1.AutoSize = True
        optF1a2a_1.BackColor = System.Drawing.Color.Transparent
        optF1a2a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        optF1a2a_1.Location = New System.Drawing.Point(92, 1)
        optF1a2a_1.Name = "optF1a2a_1"
        optF1a2a_1.Size = New System.Drawing.Size(57, 18)
        optF1a2a_1.TabIndex = 4
        optF1a2a_1.Text = "1. 예"
        optF1a2a_1.UseVisualStyleBackColor = False
        '
        'optF1a2a_0
        '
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
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.BackColor = System.Drawing.Color.Transparent
        Label36.Font = New System.Drawing.Font("굴림", 10.0!)
        Label36.Location = New System.Drawing.Point(86, 438)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(86, 14)
        Label36.TabIndex = 247
        Label36.Text = "a-1. 체온(°)"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.BackColor = System.Drawing.Color.Transparent
        Label48.Font = New System.Drawing.Font("굴림", 10.0!)
        Label48.Location = New System.Drawing.Point(55, 105)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(415, 14)
        Label48.TabIndex = 252
        Label48.Text = "(2) a. 최근 3개월 이내에 헤모글로빈A1c(HbA1c)검사 실시 여부"
        '
        'btnG1a_1
        '
        btnG1a_1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnG1a_1.BackColor = System.Drawing.Color.DarkGoldenrod
        btnG1a_1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        btnG1a_1.Location = New System.Drawing.Point(209, 434)
        btnG1a_1.Name = "btnG1a_1"
        btnG1a_1.Size = New System.Drawing.Size(25, 22)
        btnG1a_1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        btnG1a_1.Symbol = ChrW(&HF002)
        btnG1a_1.SymbolSize = 13.0!
        btnG1a_1.TabIndex = 246
        btnG1a_1.TabStop = False
        btnG1a_1.Tag = "Select"
        btnG1a_1.TextColor = System.Drawing.Color.White
        '
        'LabelX68
        '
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
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.BackColor = System.Drawing.Color.Transparent
        Label32.Font = New System.Drawing.Font("굴림", 10.0!)
        Label32.Location = New System.Drawing.Point(106, 658)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(327, 14)
        Label32.TabIndex = 245
        Label32.Text = "b. 지난 31일에서 180일 사이에 낙상 있었습니까? "
        '
        'btnF1a2a
        '
        btnF1a2a.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnF1a2a.BackColor = System.Drawing.Color.DarkGoldenrod
        btnF1a2a.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        btnF1a2a.Location = New System.Drawing.Point(475, 100)
        btnF1a2a.Name = "btnF1a2a"
        btnF1a2a.Size = New System.Drawing.Size(25, 22)
        btnF1a2a.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        btnF1a2a.Symbol = ChrW(&HF002)
        btnF1a2a.SymbolSize = 13.0!
        btnF1a2a.TabIndex = 251
        btnF1a2a.TabStop = False
        btnF1a2a.Tag = "Select"
        btnF1a2a.TextColor = System.Drawing.Color.White
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.BackColor = System.Drawing.Color.Transparent
        Label30.Font = New System.Drawing.Font("굴림", 10.0!)
        Label30.Location = New System.Drawing.Point(106, 633)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(256, 14)
        Label30.TabIndex = 242
        Label30.Text = "a. 지난 30일 이내에 낙상 있었습니까? "
        '
        'F1OptionU
        '
        F1OptionU.AutoSize = True
        F1OptionU.BackColor = System.Drawing.Color.Transparent
        F1OptionU.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F1OptionU.Location = New System.Drawing.Point(27, 244)
        F1OptionU.Name = "chkF1_u"
        F1OptionU.Size = New System.Drawing.Size(302, 17)
        F1OptionU.TabIndex = 27
        F1OptionU.Text = "u. 아급성 괴사성 뇌병증[리이 증후군](G31.81)"
        F1OptionU.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.BackColor = System.Drawing.Color.Transparent
        Label26.Font = New System.Drawing.Font("굴림", 10.0!)
        Label26.Location = New System.Drawing.Point(148, 586)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(171, 14)
        Label26.TabIndex = 241
        Label26.Text = "(3) 얼굴 통증 (FPS) 등급"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.BackColor = System.Drawing.Color.Transparent
        Label45.Font = New System.Drawing.Font("굴림", 10.0!)
        Label45.Location = New System.Drawing.Point(556, 81)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(133, 14)
        Label45.TabIndex = 250
        Label45.Text = "b-2 식후2시간 혈당"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.BackColor = System.Drawing.Color.Transparent
        Label25.Font = New System.Drawing.Font("굴림", 10.0!)
        Label25.Location = New System.Drawing.Point(148, 564)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(172, 14)
        Label25.TabIndex = 240
        Label25.Text = "(2) 숫자 통증 (NRS) 등급"
        '
        'F1OptionV
        '
        F1OptionV.AutoSize = True
        F1OptionV.BackColor = System.Drawing.Color.Transparent
        F1OptionV.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F1OptionV.Location = New System.Drawing.Point(423, 244)
        F1OptionV.Name = "chkF1_v"
        F1OptionV.Size = New System.Drawing.Size(241, 17)
        F1OptionV.TabIndex = 28
        F1OptionV.Text = "v. 후천성 면역결핍증(B20~B24,Z21)"
        F1OptionV.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.BackColor = System.Drawing.Color.Transparent
        Label24.Font = New System.Drawing.Font("굴림", 10.0!)
        Label24.Location = New System.Drawing.Point(148, 541)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(170, 14)
        Label24.TabIndex = 239
        Label24.Text = "(1) 시각 통증 (VAS) 등급"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.BackColor = System.Drawing.Color.Transparent
        Label44.Font = New System.Drawing.Font("굴림", 10.0!)
        Label44.Location = New System.Drawing.Point(314, 81)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(111, 14)
        Label44.TabIndex = 249
        Label44.Text = "b-1 공복시 혈당"
        '
        'btnG2b
        '
        btnG2b.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnG2b.BackColor = System.Drawing.Color.DarkGoldenrod
        btnG2b.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        btnG2b.Location = New System.Drawing.Point(114, 538)
        btnG2b.Name = "btnG2b"
        btnG2b.Size = New System.Drawing.Size(25, 23)
        btnG2b.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        btnG2b.Symbol = ChrW(&HF002)
        btnG2b.SymbolSize = 13.0!
        btnG2b.TabIndex = 238
        btnG2b.TabStop = False
        btnG2b.Tag = "Select"
        btnG2b.TextColor = System.Drawing.Color.White
        '
        'F1OptionW
        '
        F1OptionW.AutoSize = True
        F1OptionW.BackColor = System.Drawing.Color.Transparent
        F1OptionW.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F1OptionW.Location = New System.Drawing.Point(27, 263)
        F1OptionW.Name = "chkF1_w"
        F1OptionW.Size = New System.Drawing.Size(70, 17)
        F1OptionW.TabIndex = 29
        F1OptionW.Text = "w. 치매"
        F1OptionW.UseVisualStyleBackColor = False
        '
        'txtG2b_3
        '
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
        '
        'btnF1a1b_2
        '
        btnF1a1b_2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnF1a1b_2.BackColor = System.Drawing.Color.DarkGoldenrod
        btnF1a1b_2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        btnF1a1b_2.Location = New System.Drawing.Point(737, 80)
        btnF1a1b_2.Name = "btnF1a1b_2"
        btnF1a1b_2.Size = New System.Drawing.Size(25, 22)
        btnF1a1b_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        btnF1a1b_2.Symbol = ChrW(&HF002)
        btnF1a1b_2.SymbolSize = 13.0!
        btnF1a1b_2.TabIndex = 248
        btnF1a1b_2.TabStop = False
        btnF1a1b_2.Tag = "Select"
        btnF1a1b_2.TextColor = System.Drawing.Color.White
        '
        'txtG2b_2
        '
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
        '
        'F1OptionS
        '
        F1OptionS.AutoSize = True
        F1OptionS.BackColor = System.Drawing.Color.Transparent
        F1OptionS.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F1OptionS.Location = New System.Drawing.Point(27, 225)
        F1OptionS.Name = "chkF1_s"
        F1OptionS.Size = New System.Drawing.Size(392, 17)
        F1OptionS.TabIndex = 25
        F1OptionS.Text = "s. 진행성 핵상안근마비[스틸-리차드슨-올스제위스키](G23.1)"
        F1OptionS.UseVisualStyleBackColor = False
        '
        'txtG2b_1
        '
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
        '
        'btnF1a1b_1
        '
        btnF1a1b_1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnF1a1b_1.BackColor = System.Drawing.Color.DarkGoldenrod
        btnF1a1b_1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        btnF1a1b_1.Location = New System.Drawing.Point(513, 77)
        btnF1a1b_1.Name = "btnF1a1b_1"
        btnF1a1b_1.Size = New System.Drawing.Size(25, 22)
        btnF1a1b_1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        btnF1a1b_1.Symbol = ChrW(&HF002)
        btnF1a1b_1.SymbolSize = 13.0!
        btnF1a1b_1.TabIndex = 247
        btnF1a1b_1.TabStop = False
        btnF1a1b_1.Tag = "Select"
        btnF1a1b_1.TextColor = System.Drawing.Color.White
        '
        'txtG1a_1
        '
        txtG1a_1.Border.Class = "TextBoxBorder"
        txtG1a_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        txtG1a_1.Enabled = False
        txtG1a_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        txtG1a_1.ForeColor = System.Drawing.Color.Red
        txtG1a_1.Location = New System.Drawing.Point(172, 434)
        txtG1a_1.MaxLength = 3
        txtG1a_1.Name = "txtG1a_1"
        txtG1a_1.PreventEnterBeep = True
        txtG1a_1.Size = New System.Drawing.Size(35, 22)
        txtG1a_1.TabIndex = 44
        txtG1a_1.Tag = ""
        txtG1a_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtG1a_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'LabelX77
        '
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
        '
        'Panel24
        '
        Panel24.BackColor = System.Drawing.Color.White
        Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel24.Controls.Add(optG4_1)
        Panel24.Controls.Add(optG4_0)
        Panel24.Location = New System.Drawing.Point(109, 680)
        Panel24.Name = "Panel24"
        Panel24.Size = New System.Drawing.Size(153, 22)
        Panel24.TabIndex = 59
        '
        'optG4_1
        '
        optG4_1.AutoSize = True
        optG4_1.BackColor = System.Drawing.Color.Transparent
        optG4_1.Font = New System.Drawing.Font("굴림", 10.0!)
        optG4_1.Location = New System.Drawing.Point(93, 1)
        optG4_1.Name = "optG4_1"
        optG4_1.Size = New System.Drawing.Size(57, 18)
        optG4_1.TabIndex = 4
        optG4_1.Text = "1. 예"
        optG4_1.UseVisualStyleBackColor = False
        '
        'optG4_0
        '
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
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.BackColor = System.Drawing.Color.Transparent
        Label31.Font = New System.Drawing.Font("굴림", 10.0!)
        Label31.Location = New System.Drawing.Point(24, 609)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(119, 14)
        Label31.TabIndex = 219
        Label31.Text = "c. 통증 치료 여부"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.BackColor = System.Drawing.Color.Transparent
        Label29.Font = New System.Drawing.Font("굴림", 10.0!)
        Label29.Location = New System.Drawing.Point(368, 586)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(35, 14)
        Label29.TabIndex = 216
        Label29.Text = "단계"
        '
        'txtF1a1b_2
        '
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
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.BackColor = System.Drawing.Color.Transparent
        Label28.Font = New System.Drawing.Font("굴림", 10.0!)
        Label28.Location = New System.Drawing.Point(368, 564)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(21, 14)
        Label28.TabIndex = 215
        Label28.Text = "점"
        '
        'F2OptionA
        '
        F2OptionA.AutoSize = True
        F2OptionA.BackColor = System.Drawing.Color.Transparent
        F2OptionA.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F2OptionA.Location = New System.Drawing.Point(27, 320)
        F2OptionA.Name = "chkF2_a"
        F2OptionA.Size = New System.Drawing.Size(152, 17)
        F2OptionA.TabIndex = 35
        F2OptionA.Text = "a. 콰시오르코르(E40)"
        F2OptionA.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.BackColor = System.Drawing.Color.Transparent
        Label27.Font = New System.Drawing.Font("굴림", 10.0!)
        Label27.Location = New System.Drawing.Point(368, 541)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(21, 14)
        Label27.TabIndex = 214
        Label27.Text = "점"
        '
        'txtF1a1b_1
        '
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
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.BackColor = System.Drawing.Color.Transparent
        Label23.Font = New System.Drawing.Font("굴림", 10.0!)
        Label23.Location = New System.Drawing.Point(24, 542)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(86, 14)
        Label23.TabIndex = 207
        Label23.Text = "b. 통증 강도"
        '
        'F1OptionQ
        '
        F1OptionQ.AutoSize = True
        F1OptionQ.BackColor = System.Drawing.Color.Transparent
        F1OptionQ.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F1OptionQ.Location = New System.Drawing.Point(27, 206)
        F1OptionQ.Name = "chkF1_q"
        F1OptionQ.Size = New System.Drawing.Size(261, 17)
        F1OptionQ.TabIndex = 23
        F1OptionQ.Text = "q. 척수성 근육위축 및 관련 증후군(G12)"
        F1OptionQ.UseVisualStyleBackColor = False
        '
        'Panel21
        '
        Panel21.BackColor = System.Drawing.Color.White
        Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel21.Controls.Add(optG2a_2)
        Panel21.Controls.Add(optG2a_0)
        Panel21.Controls.Add(optG2a_1)
        Panel21.Location = New System.Drawing.Point(149, 515)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(494, 22)
        Panel21.TabIndex = 52
        '
        'optG2a_2
        '
        optG2a_2.AutoSize = True
        optG2a_2.BackColor = System.Drawing.Color.Transparent
        optG2a_2.Font = New System.Drawing.Font("굴림", 10.0!)
        optG2a_2.Location = New System.Drawing.Point(332, 1)
        optG2a_2.Name = "optG2a_2"
        optG2a_2.Size = New System.Drawing.Size(151, 18)
        optG2a_2.TabIndex = 5
        optG2a_2.Text = "2. 매일 통증이 있음"
        optG2a_2.UseVisualStyleBackColor = False
        '
        'optG2a_0
        '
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
        '
        'optG2a_1
        '
        optG2a_1.AutoSize = True
        optG2a_1.BackColor = System.Drawing.Color.Transparent
        optG2a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        optG2a_1.Location = New System.Drawing.Point(114, 1)
        optG2a_1.Name = "optG2a_1"
        optG2a_1.Size = New System.Drawing.Size(212, 18)
        optG2a_1.TabIndex = 4
        optG2a_1.Text = "1. 통증은 있으나 매일은 아님"
        optG2a_1.UseVisualStyleBackColor = False
        '
        'chkF1_ab
        '
        chkF1_ab.AutoSize = True
        chkF1_ab.BackColor = System.Drawing.Color.Transparent
        chkF1_ab.Checked = True
        chkF1_ab.CheckState = System.Windows.Forms.CheckState.Checked
        chkF1_ab.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        chkF1_ab.Location = New System.Drawing.Point(135, 282)
        chkF1_ab.Name = "chkF1_ab"
        chkF1_ab.Size = New System.Drawing.Size(102, 17)
        chkF1_ab.TabIndex = 34
        chkF1_ab.Text = "ab. 해당없음"
        chkF1_ab.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.BackColor = System.Drawing.Color.Transparent
        Label22.Font = New System.Drawing.Font("굴림", 10.0!)
        Label22.Location = New System.Drawing.Point(24, 520)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(119, 14)
        Label22.TabIndex = 205
        Label22.Text = "a. 통증 발생 빈도"
        '
        'F2OptionB
        '
        F2OptionB.AutoSize = True
        F2OptionB.BackColor = System.Drawing.Color.Transparent
        F2OptionB.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F2OptionB.Location = New System.Drawing.Point(244, 320)
        F2OptionB.Name = "chkF2_b"
        F2OptionB.Size = New System.Drawing.Size(156, 17)
        F2OptionB.TabIndex = 36
        F2OptionB.Text = "b. 영양성 소모증(E41)"
        F2OptionB.UseVisualStyleBackColor = False
        '
        'chkG1_f
        '
        chkG1_f.AutoSize = True
        chkG1_f.BackColor = System.Drawing.Color.Transparent
        chkG1_f.Checked = True
        chkG1_f.CheckState = System.Windows.Forms.CheckState.Checked
        chkG1_f.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        chkG1_f.Location = New System.Drawing.Point(274, 481)
        chkG1_f.Name = "chkG1_f"
        chkG1_f.Size = New System.Drawing.Size(115, 17)
        chkG1_f.TabIndex = 51
        chkG1_f.Text = "f. 해당사항없음"
        chkG1_f.UseVisualStyleBackColor = False
        '
        'chkF1_aa
        '
        chkF1_aa.AutoSize = True
        chkF1_aa.BackColor = System.Drawing.Color.Transparent
        chkF1_aa.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        chkF1_aa.Location = New System.Drawing.Point(27, 282)
        chkF1_aa.Name = "chkF1_aa"
        chkF1_aa.Size = New System.Drawing.Size(76, 17)
        chkF1_aa.TabIndex = 33
        chkF1_aa.Text = "aa. 천식"
        chkF1_aa.UseVisualStyleBackColor = False
        '
        'chkG1_e
        '
        chkG1_e.AutoSize = True
        chkG1_e.BackColor = System.Drawing.Color.Transparent
        chkG1_e.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        chkG1_e.Location = New System.Drawing.Point(27, 481)
        chkG1_e.Name = "chkG1_e"
        chkG1_e.Size = New System.Drawing.Size(248, 17)
        chkG1_e.TabIndex = 50
        chkG1_e.Text = "e. 출혈.감염 등의 문제로 인한 루 관리"
        chkG1_e.UseVisualStyleBackColor = False
        '
        'F1OptionP
        '
        F1OptionP.AutoSize = True
        F1OptionP.BackColor = System.Drawing.Color.Transparent
        F1OptionP.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F1OptionP.Location = New System.Drawing.Point(614, 187)
        F1OptionP.Name = "chkF1_p"
        F1OptionP.Size = New System.Drawing.Size(171, 17)
        F1OptionP.TabIndex = 22
        F1OptionP.Text = "p. 유전성 운동실조(G11)"
        F1OptionP.UseVisualStyleBackColor = False
        '
        'pnlG1a_2
        '
        pnlG1a_2.BackColor = System.Drawing.Color.White
        pnlG1a_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        pnlG1a_2.Controls.Add(optG1a2_1)
        pnlG1a_2.Controls.Add(optG1a2_0)
        pnlG1a_2.Enabled = False
        pnlG1a_2.Location = New System.Drawing.Point(541, 434)
        pnlG1a_2.Name = "pnlG1a_2"
        pnlG1a_2.Size = New System.Drawing.Size(153, 22)
        pnlG1a_2.TabIndex = 45
        '
        'optG1a2_1
        '
        optG1a2_1.AutoSize = True
        optG1a2_1.BackColor = System.Drawing.Color.Transparent
        optG1a2_1.Font = New System.Drawing.Font("굴림", 10.0!)
        optG1a2_1.Location = New System.Drawing.Point(92, 1)
        optG1a2_1.Name = "optG1a2_1"
        optG1a2_1.Size = New System.Drawing.Size(57, 18)
        optG1a2_1.TabIndex = 4
        optG1a2_1.Text = "1. 예"
        optG1a2_1.UseVisualStyleBackColor = False
        '
        'optG1a2_0
        '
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
        '
        'chkF1_z
        '
        chkF1_z.AutoSize = True
        chkF1_z.BackColor = System.Drawing.Color.Transparent
        chkF1_z.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        chkF1_z.Location = New System.Drawing.Point(423, 263)
        chkF1_z.Name = "chkF1_z"
        chkF1_z.Size = New System.Drawing.Size(145, 17)
        chkF1_z.TabIndex = 32
        chkF1_z.Text = "z. 만성폐색성폐질환"
        chkF1_z.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.BackColor = System.Drawing.Color.Transparent
        Label21.Font = New System.Drawing.Font("굴림", 10.0!)
        Label21.Location = New System.Drawing.Point(242, 438)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(300, 14)
        Label21.TabIndex = 201
        Label21.Text = "a-2. 발열 원인을 찾는 검사와 처치 시행 여부 "
        '
        'F2OptionC
        '
        F2OptionC.AutoSize = True
        F2OptionC.BackColor = System.Drawing.Color.Transparent
        F2OptionC.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F2OptionC.Location = New System.Drawing.Point(423, 320)
        F2OptionC.Name = "chkF2_c"
        F2OptionC.Size = New System.Drawing.Size(195, 17)
        F2OptionC.TabIndex = 37
        F2OptionC.Text = "c. 소모성 콰시오르코르(E42)"
        F2OptionC.UseVisualStyleBackColor = False
        '
        'LabelX78
        '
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
        '
        'CheckG1A
        '
        CheckG1A.AutoSize = True
        CheckG1A.BackColor = System.Drawing.Color.Transparent
        CheckG1A.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        CheckG1A.Location = New System.Drawing.Point(27, 437)
        CheckG1A.Name = "chkG1_a"
        CheckG1A.Size = New System.Drawing.Size(55, 17)
        CheckG1A.TabIndex = 43
        CheckG1A.Text = "a. 열"
        CheckG1A.UseVisualStyleBackColor = False
        '
        'LabelX27
        '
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
        '
        'LabelX83
        '
        LabelX83.AutoSize = True
        LabelX83.BackColor = System.Drawing.Color.Transparent
        LabelX83.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX83.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        LabelX83.ForeColor = System.Drawing.Color.Black
        LabelX83.Location = New System.Drawing.Point(14, 683)
        LabelX83.Name = "LabelX83"
        LabelX83.Size = New System.Drawing.Size(78, 19)
        LabelX83.TabIndex = 159
        LabelX83.Text = "4. 말기질환"
        '
        'chkF1_y
        '
        chkF1_y.AutoSize = True
        chkF1_y.BackColor = System.Drawing.Color.Transparent
        chkF1_y.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        chkF1_y.Location = New System.Drawing.Point(264, 263)
        chkF1_y.Name = "chkF1_y"
        chkF1_y.Size = New System.Drawing.Size(80, 17)
        chkF1_y.TabIndex = 31
        chkF1_y.Text = "y. 심부전"
        chkF1_y.UseVisualStyleBackColor = False
        '
        'G1OptionB
        '
        G1OptionB.AutoSize = True
        G1OptionB.BackColor = System.Drawing.Color.Transparent
        G1OptionB.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        G1OptionB.Location = New System.Drawing.Point(274, 458)
        G1OptionB.Name = "chkG1_b"
        G1OptionB.Size = New System.Drawing.Size(68, 17)
        G1OptionB.TabIndex = 46
        G1OptionB.Text = "b. 탈수"
        G1OptionB.UseVisualStyleBackColor = False
        '
        'F1OptionO
        '
        F1OptionO.AutoSize = True
        F1OptionO.BackColor = System.Drawing.Color.Transparent
        F1OptionO.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F1OptionO.Location = New System.Drawing.Point(423, 187)
        F1OptionO.Name = "chkF1_o"
        F1OptionO.Size = New System.Drawing.Size(128, 17)
        F1OptionO.TabIndex = 21
        F1OptionO.Text = "o. 헌팅톤병(G10)"
        F1OptionO.UseVisualStyleBackColor = False
        '
        'G1OptionC
        '
        G1OptionC.AutoSize = True
        G1OptionC.BackColor = System.Drawing.Color.Transparent
        G1OptionC.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        G1OptionC.Location = New System.Drawing.Point(347, 458)
        G1OptionC.Name = "chkG1_c"
        G1OptionC.Size = New System.Drawing.Size(68, 17)
        G1OptionC.TabIndex = 47
        G1OptionC.Text = "c. 구토"
        G1OptionC.UseVisualStyleBackColor = False
        '
        'chkF1_x
        '
        chkF1_x.AutoSize = True
        chkF1_x.BackColor = System.Drawing.Color.Transparent
        chkF1_x.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        chkF1_x.Location = New System.Drawing.Point(135, 263)
        chkF1_x.Name = "chkF1_x"
        chkF1_x.Size = New System.Drawing.Size(93, 17)
        chkF1_x.TabIndex = 30
        chkF1_x.Text = "x. 고지혈증"
        chkF1_x.UseVisualStyleBackColor = False
        '
        'G1OptionD
        '
        G1OptionD.AutoSize = True
        G1OptionD.BackColor = System.Drawing.Color.Transparent
        G1OptionD.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        G1OptionD.Location = New System.Drawing.Point(420, 458)
        G1OptionD.Name = "chkG1_d"
        G1OptionD.Size = New System.Drawing.Size(178, 17)
        G1OptionD.TabIndex = 48
        G1OptionD.Text = "d. 수술3개월 이내 루 관리"
        G1OptionD.UseVisualStyleBackColor = False
        '
        'F2OptionD
        '
        F2OptionD.AutoSize = True
        F2OptionD.BackColor = System.Drawing.Color.Transparent
        F2OptionD.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F2OptionD.Location = New System.Drawing.Point(27, 339)
        F2OptionD.Name = "chkF2_d"
        F2OptionD.Size = New System.Drawing.Size(314, 17)
        F2OptionD.TabIndex = 38
        F2OptionD.Text = "d. 상세불명의 중증 단백질-에너지 영양실조(E43)"
        F2OptionD.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.Color.Transparent
        Label17.Font = New System.Drawing.Font("굴림", 10.0!)
        Label17.Location = New System.Drawing.Point(359, 129)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(114, 14)
        Label17.TabIndex = 199
        Label17.Text = "%   b-2. 검사일:"
        '
        'LabelX79
        '
        LabelX79.AutoSize = True
        LabelX79.BackColor = System.Drawing.Color.Transparent
        LabelX79.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX79.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        LabelX79.ForeColor = System.Drawing.Color.Black
        LabelX79.Location = New System.Drawing.Point(14, 501)
        LabelX79.Name = "LabelX79"
        LabelX79.Size = New System.Drawing.Size(51, 19)
        LabelX79.TabIndex = 152
        LabelX79.Text = "2. 통증"
        '
        'F1OptionN
        '
        F1OptionN.AutoSize = True
        F1OptionN.BackColor = System.Drawing.Color.Transparent
        F1OptionN.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F1OptionN.Location = New System.Drawing.Point(264, 187)
        F1OptionN.Name = "chkF1_n"
        F1OptionN.Size = New System.Drawing.Size(141, 17)
        F1OptionN.TabIndex = 20
        F1OptionN.Text = "n. 다발경화증(G35)"
        F1OptionN.UseVisualStyleBackColor = False
        '
        'LabelX80
        '
        LabelX80.AutoSize = True
        LabelX80.BackColor = System.Drawing.Color.Transparent
        LabelX80.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX80.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        LabelX80.ForeColor = System.Drawing.Color.Black
        LabelX80.Location = New System.Drawing.Point(14, 633)
        LabelX80.Name = "LabelX80"
        LabelX80.Size = New System.Drawing.Size(78, 19)
        LabelX80.TabIndex = 154
        LabelX80.Text = "3. 낙상여부"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.BackColor = System.Drawing.Color.Transparent
        Label19.Font = New System.Drawing.Font("굴림", 10.0!)
        Label19.Location = New System.Drawing.Point(80, 129)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(230, 14)
        Label19.TabIndex = 198
        Label19.Text = "b. 실시한 경우 기재     b-1.HbA1c"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.Transparent
        Label18.Font = New System.Drawing.Font("굴림", 10.0!)
        Label18.Location = New System.Drawing.Point(471, 81)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(43, 14)
        Label18.TabIndex = 194
        Label18.Text = "mg/dl"
        '
        'F1OptionM
        '
        F1OptionM.AutoSize = True
        F1OptionM.BackColor = System.Drawing.Color.Transparent
        F1OptionM.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F1OptionM.Location = New System.Drawing.Point(27, 187)
        F1OptionM.Name = "chkF1_m"
        F1OptionM.Size = New System.Drawing.Size(191, 17)
        F1OptionM.TabIndex = 19
        F1OptionM.Text = "m. 근육의 원발성 장애(G71)"
        F1OptionM.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.Transparent
        Label16.Font = New System.Drawing.Font("굴림", 10.0!)
        Label16.Location = New System.Drawing.Point(80, 81)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(213, 14)
        Label16.TabIndex = 192
        Label16.Text = "b. 실시한 경우 가장 최근 혈당치"
        '
        'F2OptionF
        '
        F2OptionF.AutoSize = True
        F2OptionF.BackColor = System.Drawing.Color.Transparent
        F2OptionF.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F2OptionF.Location = New System.Drawing.Point(27, 358)
        F2OptionF.Name = "chkF2_f"
        F2OptionF.Size = New System.Drawing.Size(309, 17)
        F2OptionF.TabIndex = 40
        F2OptionF.Text = "f. 단백질-에너지 영양실조로 인한 발육지연(E45)"
        F2OptionF.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.Transparent
        Label15.Font = New System.Drawing.Font("굴림", 10.0!)
        Label15.Location = New System.Drawing.Point(55, 58)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(304, 14)
        Label15.TabIndex = 191
        Label15.Text = "(1) a. 혈당검사 (1일 3회 이상)매일 실시 여부 "
        '
        'F1OptionL
        '
        F1OptionL.AutoSize = True
        F1OptionL.BackColor = System.Drawing.Color.Transparent
        F1OptionL.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F1OptionL.Location = New System.Drawing.Point(423, 168)
        F1OptionL.Name = "chkF1_l"
        F1OptionL.Size = New System.Drawing.Size(269, 17)
        F1OptionL.TabIndex = 18
        F1OptionL.Text = "l. 중증근무력증 및 기타 근신경 장애(G70)"
        F1OptionL.UseVisualStyleBackColor = False
        '
        'chkF1_a
        '
        chkF1_a.AutoSize = True
        chkF1_a.BackColor = System.Drawing.Color.Transparent
        chkF1_a.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        chkF1_a.Location = New System.Drawing.Point(27, 38)
        chkF1_a.Name = "chkF1_a"
        chkF1_a.Size = New System.Drawing.Size(370, 17)
        chkF1_a.TabIndex = 1
        chkF1_a.Text = "a. 당뇨(☞ 당뇨에 `√`표 한 경우만 아래 (1),(2) 문항에 응답)"
        chkF1_a.UseVisualStyleBackColor = False
        '
        'F1OptionK
        '
        F1OptionK.AutoSize = True
        F1OptionK.BackColor = System.Drawing.Color.Transparent
        F1OptionK.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        F1OptionK.Location = New System.Drawing.Point(264, 168)
        F1OptionK.Name = "chkF1_k"
        F1OptionK.Size = New System.Drawing.Size(92, 17)
        F1OptionK.TabIndex = 17
        F1OptionK.Text = "k. 척수손상"
        F1OptionK.UseVisualStyleBackColor = False
        '
        'SectionF1DateInput2
        '
        SectionF1DateInput2.BackgroundStyle.Class = "DateTimeInputBackground"
    End Sub

End Class
End Namespace
