Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.optF1a2a_0.TabStop = True
        Me.optF1a2a_0.Text = "0. 아니오"
        Me.optF1a2a_0.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label36.Location = New System.Drawing.Point(86, 438)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(86, 14)
        Me.Label36.TabIndex = 247
        Me.Label36.Text = "a-1. 체온(°)"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label48.Location = New System.Drawing.Point(55, 105)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(415, 14)
        Me.Label48.TabIndex = 252
        Me.Label48.Text = "(2) a. 최근 3개월 이내에 헤모글로빈A1c(HbA1c)검사 실시 여부"
        '
        'btnG1a_1
        '
        Me.btnG1a_1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnG1a_1.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnG1a_1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnG1a_1.Location = New System.Drawing.Point(209, 434)
        Me.btnG1a_1.Name = "btnG1a_1"
        Me.btnG1a_1.Size = New System.Drawing.Size(25, 22)
        Me.btnG1a_1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnG1a_1.Symbol = ChrW(&HF002)
        Me.btnG1a_1.SymbolSize = 13.0!
        Me.btnG1a_1.TabIndex = 246
        Me.btnG1a_1.TabStop = False
        Me.btnG1a_1.Tag = "Select"
        Me.btnG1a_1.TextColor = System.Drawing.Color.White
        '
        'LabelX68
        '
        Me.LabelX68.AutoSize = True
        Me.LabelX68.BackColor = System.Drawing.Color.Transparent
        Me.LabelX68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX68.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX68.ForeColor = System.Drawing.Color.Black
        Me.LabelX68.Location = New System.Drawing.Point(14, 20)
        Me.LabelX68.Name = "LabelX68"
        Me.LabelX68.Size = New System.Drawing.Size(197, 19)
        Me.LabelX68.TabIndex = 165
        Me.LabelX68.Text = "1. 질병(해당 항목에 모두 체크)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label32.Location = New System.Drawing.Point(106, 658)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(327, 14)
        Me.Label32.TabIndex = 245
        Me.Label32.Text = "b. 지난 31일에서 180일 사이에 낙상 있었습니까? "
        '
        'btnF1a2a
        '
        Me.btnF1a2a.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnF1a2a.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnF1a2a.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnF1a2a.Location = New System.Drawing.Point(475, 100)
        Me.btnF1a2a.Name = "btnF1a2a"
        Me.btnF1a2a.Size = New System.Drawing.Size(25, 22)
        Me.btnF1a2a.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnF1a2a.Symbol = ChrW(&HF002)
        Me.btnF1a2a.SymbolSize = 13.0!
        Me.btnF1a2a.TabIndex = 251
        Me.btnF1a2a.TabStop = False
        Me.btnF1a2a.Tag = "Select"
        Me.btnF1a2a.TextColor = System.Drawing.Color.White
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label30.Location = New System.Drawing.Point(106, 633)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(256, 14)
        Me.Label30.TabIndex = 242
        Me.Label30.Text = "a. 지난 30일 이내에 낙상 있었습니까? "
        '
        'FormOneCheckU
        '
        Me.FormOneCheckU.AutoSize = True
        Me.FormOneCheckU.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckU.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckU.Location = New System.Drawing.Point(27, 244)
        Me.FormOneCheckU.Name = "chkF1_u"
        Me.FormOneCheckU.Size = New System.Drawing.Size(302, 17)
        Me.FormOneCheckU.TabIndex = 27
        Me.FormOneCheckU.Text = "u. 아급성 괴사성 뇌병증[리이 증후군](G31.81)"
        Me.FormOneCheckU.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label26.Location = New System.Drawing.Point(148, 586)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(171, 14)
        Me.Label26.TabIndex = 241
        Me.Label26.Text = "(3) 얼굴 통증 (FPS) 등급"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label45.Location = New System.Drawing.Point(556, 81)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(133, 14)
        Me.Label45.TabIndex = 250
        Me.Label45.Text = "b-2 식후2시간 혈당"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label25.Location = New System.Drawing.Point(148, 564)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(172, 14)
        Me.Label25.TabIndex = 240
        Me.Label25.Text = "(2) 숫자 통증 (NRS) 등급"
        '
        'FormOneCheckV
        '
        Me.FormOneCheckV.AutoSize = True
        Me.FormOneCheckV.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckV.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckV.Location = New System.Drawing.Point(423, 244)
        Me.FormOneCheckV.Name = "chkF1_v"
        Me.FormOneCheckV.Size = New System.Drawing.Size(241, 17)
        Me.FormOneCheckV.TabIndex = 28
        Me.FormOneCheckV.Text = "v. 후천성 면역결핍증(B20~B24,Z21)"
        Me.FormOneCheckV.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label24.Location = New System.Drawing.Point(148, 541)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(170, 14)
        Me.Label24.TabIndex = 239
        Me.Label24.Text = "(1) 시각 통증 (VAS) 등급"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label44.Location = New System.Drawing.Point(314, 81)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(111, 14)
        Me.Label44.TabIndex = 249
        Me.Label44.Text = "b-1 공복시 혈당"
        '
        'btnG2b
        '
        Me.btnG2b.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnG2b.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnG2b.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnG2b.Location = New System.Drawing.Point(114, 538)
        Me.btnG2b.Name = "btnG2b"
        Me.btnG2b.Size = New System.Drawing.Size(25, 23)
        Me.btnG2b.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnG2b.Symbol = ChrW(&HF002)
        Me.btnG2b.SymbolSize = 13.0!
        Me.btnG2b.TabIndex = 238
        Me.btnG2b.TabStop = False
        Me.btnG2b.Tag = "Select"
        Me.btnG2b.TextColor = System.Drawing.Color.White
        '
        'FormOneCheckW
        '
        Me.FormOneCheckW.AutoSize = True
        Me.FormOneCheckW.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckW.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckW.Location = New System.Drawing.Point(27, 263)
        Me.FormOneCheckW.Name = "chkF1_w"
        Me.FormOneCheckW.Size = New System.Drawing.Size(70, 17)
        Me.FormOneCheckW.TabIndex = 29
        Me.FormOneCheckW.Text = "w. 치매"
        Me.FormOneCheckW.UseVisualStyleBackColor = False
        '
        'txtG2b_3
        '
        '
        '
        '
        Me.txtG2b_3.Border.Class = "TextBoxBorder"
        Me.txtG2b_3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtG2b_3.Enabled = False
        Me.txtG2b_3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtG2b_3.ForeColor = System.Drawing.Color.Red
        Me.txtG2b_3.Location = New System.Drawing.Point(327, 584)
        Me.txtG2b_3.MaxLength = 3
        Me.txtG2b_3.Name = "txtG2b_3"
        Me.txtG2b_3.PreventEnterBeep = True
        Me.txtG2b_3.Size = New System.Drawing.Size(35, 22)
        Me.txtG2b_3.TabIndex = 55
        Me.txtG2b_3.Tag = ""
        Me.txtG2b_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtG2b_3.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'btnF1a1b_2
        '
        Me.btnF1a1b_2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnF1a1b_2.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnF1a1b_2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnF1a1b_2.Location = New System.Drawing.Point(737, 80)
        Me.btnF1a1b_2.Name = "btnF1a1b_2"
        Me.btnF1a1b_2.Size = New System.Drawing.Size(25, 22)
        Me.btnF1a1b_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnF1a1b_2.Symbol = ChrW(&HF002)
        Me.btnF1a1b_2.SymbolSize = 13.0!
        Me.btnF1a1b_2.TabIndex = 248
        Me.btnF1a1b_2.TabStop = False
        Me.btnF1a1b_2.Tag = "Select"
        Me.btnF1a1b_2.TextColor = System.Drawing.Color.White
        '
        'txtG2b_2
        '
        '
        '
        '
        Me.txtG2b_2.Border.Class = "TextBoxBorder"
        Me.txtG2b_2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtG2b_2.Enabled = False
        Me.txtG2b_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtG2b_2.ForeColor = System.Drawing.Color.Red
        Me.txtG2b_2.Location = New System.Drawing.Point(327, 561)
        Me.txtG2b_2.MaxLength = 3
        Me.txtG2b_2.Name = "txtG2b_2"
        Me.txtG2b_2.PreventEnterBeep = True
        Me.txtG2b_2.Size = New System.Drawing.Size(35, 22)
        Me.txtG2b_2.TabIndex = 54
        Me.txtG2b_2.Tag = ""
        Me.txtG2b_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtG2b_2.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'FormOneCheckS
        '
        Me.FormOneCheckS.AutoSize = True
        Me.FormOneCheckS.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckS.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckS.Location = New System.Drawing.Point(27, 225)
        Me.FormOneCheckS.Name = "chkF1_s"
        Me.FormOneCheckS.Size = New System.Drawing.Size(392, 17)
        Me.FormOneCheckS.TabIndex = 25
        Me.FormOneCheckS.Text = "s. 진행성 핵상안근마비[스틸-리차드슨-올스제위스키](G23.1)"
        Me.FormOneCheckS.UseVisualStyleBackColor = False
        '
        'txtG2b_1
        '
        '
        '
        '
        Me.txtG2b_1.Border.Class = "TextBoxBorder"
        Me.txtG2b_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtG2b_1.Enabled = False
        Me.txtG2b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtG2b_1.ForeColor = System.Drawing.Color.Red
        Me.txtG2b_1.Location = New System.Drawing.Point(327, 538)
        Me.txtG2b_1.MaxLength = 3
        Me.txtG2b_1.Name = "txtG2b_1"
        Me.txtG2b_1.PreventEnterBeep = True
        Me.txtG2b_1.Size = New System.Drawing.Size(35, 22)
        Me.txtG2b_1.TabIndex = 53
        Me.txtG2b_1.Tag = ""
        Me.txtG2b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtG2b_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'btnF1a1b_1
        '
        Me.btnF1a1b_1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnF1a1b_1.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnF1a1b_1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnF1a1b_1.Location = New System.Drawing.Point(513, 77)
        Me.btnF1a1b_1.Name = "btnF1a1b_1"
        Me.btnF1a1b_1.Size = New System.Drawing.Size(25, 22)
        Me.btnF1a1b_1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnF1a1b_1.Symbol = ChrW(&HF002)
        Me.btnF1a1b_1.SymbolSize = 13.0!
        Me.btnF1a1b_1.TabIndex = 247
        Me.btnF1a1b_1.TabStop = False
        Me.btnF1a1b_1.Tag = "Select"
        Me.btnF1a1b_1.TextColor = System.Drawing.Color.White
        '
        'txtG1a_1
        '
        '
        '
        '
        Me.txtG1a_1.Border.Class = "TextBoxBorder"
        Me.txtG1a_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtG1a_1.Enabled = False
        Me.txtG1a_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtG1a_1.ForeColor = System.Drawing.Color.Red
        Me.txtG1a_1.Location = New System.Drawing.Point(172, 434)
        Me.txtG1a_1.MaxLength = 3
        Me.txtG1a_1.Name = "txtG1a_1"
        Me.txtG1a_1.PreventEnterBeep = True
        Me.txtG1a_1.Size = New System.Drawing.Size(35, 22)
        Me.txtG1a_1.TabIndex = 44
        Me.txtG1a_1.Tag = ""
        Me.txtG1a_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtG1a_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'LabelX77
        '
        Me.LabelX77.AutoSize = True
        Me.LabelX77.BackColor = System.Drawing.Color.Transparent
        Me.LabelX77.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX77.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX77.ForeColor = System.Drawing.Color.Black
        Me.LabelX77.Location = New System.Drawing.Point(14, 302)
        Me.LabelX77.Name = "LabelX77"
        Me.LabelX77.Size = New System.Drawing.Size(255, 19)
        Me.LabelX77.TabIndex = 137
        Me.LabelX77.Text = "2. 영양관련 장애(해당 항목에 모두 체크)"
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.White
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.optG4_1)
        Me.Panel24.Controls.Add(Me.optG4_0)
        Me.Panel24.Location = New System.Drawing.Point(109, 680)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(153, 22)
        Me.Panel24.TabIndex = 59
        '
        'optG4_1
        '
        Me.optG4_1.AutoSize = True
        Me.optG4_1.BackColor = System.Drawing.Color.Transparent
        Me.optG4_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG4_1.Location = New System.Drawing.Point(93, 1)
        Me.optG4_1.Name = "optG4_1"
        Me.optG4_1.Size = New System.Drawing.Size(57, 18)
        Me.optG4_1.TabIndex = 4
        Me.optG4_1.Text = "1. 예"
        Me.optG4_1.UseVisualStyleBackColor = False
        '
        'optG4_0
        '
        Me.optG4_0.AutoSize = True
        Me.optG4_0.BackColor = System.Drawing.Color.Transparent
        Me.optG4_0.Checked = True
        Me.optG4_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG4_0.Location = New System.Drawing.Point(3, 1)
        Me.optG4_0.Name = "optG4_0"
        Me.optG4_0.Size = New System.Drawing.Size(85, 18)
        Me.optG4_0.TabIndex = 3
        Me.optG4_0.TabStop = True
        Me.optG4_0.Text = "0. 아니오"
        Me.optG4_0.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label31.Location = New System.Drawing.Point(24, 609)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(119, 14)
        Me.Label31.TabIndex = 219
        Me.Label31.Text = "c. 통증 치료 여부"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label29.Location = New System.Drawing.Point(368, 586)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(35, 14)
        Me.Label29.TabIndex = 216
        Me.Label29.Text = "단계"
        '
        'txtF1a1b_2
        '
        '
        '
        '
        Me.txtF1a1b_2.Border.Class = "TextBoxBorder"
        Me.txtF1a1b_2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtF1a1b_2.Enabled = False
        Me.txtF1a1b_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtF1a1b_2.ForeColor = System.Drawing.Color.Red
        Me.txtF1a1b_2.Location = New System.Drawing.Point(695, 80)
        Me.txtF1a1b_2.MaxLength = 3
        Me.txtF1a1b_2.Name = "txtF1a1b_2"
        Me.txtF1a1b_2.PreventEnterBeep = True
        Me.txtF1a1b_2.Size = New System.Drawing.Size(40, 22)
        Me.txtF1a1b_2.TabIndex = 4
        Me.txtF1a1b_2.Tag = ""
        Me.txtF1a1b_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtF1a1b_2.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label28.Location = New System.Drawing.Point(368, 564)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(21, 14)
        Me.Label28.TabIndex = 215
        Me.Label28.Text = "점"
        '
        'FormTwoCheckA
        '
        Me.FormTwoCheckA.AutoSize = True
        Me.FormTwoCheckA.BackColor = System.Drawing.Color.Transparent
        Me.FormTwoCheckA.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormTwoCheckA.Location = New System.Drawing.Point(27, 320)
        Me.FormTwoCheckA.Name = "chkF2_a"
        Me.FormTwoCheckA.Size = New System.Drawing.Size(152, 17)
        Me.FormTwoCheckA.TabIndex = 35
        Me.FormTwoCheckA.Text = "a. 콰시오르코르(E40)"
        Me.FormTwoCheckA.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label27.Location = New System.Drawing.Point(368, 541)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(21, 14)
        Me.Label27.TabIndex = 214
        Me.Label27.Text = "점"
        '
        'txtF1a1b_1
        '
        '
        '
        '
        Me.txtF1a1b_1.Border.Class = "TextBoxBorder"
        Me.txtF1a1b_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtF1a1b_1.Enabled = False
        Me.txtF1a1b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtF1a1b_1.ForeColor = System.Drawing.Color.Red
        Me.txtF1a1b_1.Location = New System.Drawing.Point(431, 77)
        Me.txtF1a1b_1.MaxLength = 3
        Me.txtF1a1b_1.Name = "txtF1a1b_1"
        Me.txtF1a1b_1.PreventEnterBeep = True
        Me.txtF1a1b_1.Size = New System.Drawing.Size(40, 22)
        Me.txtF1a1b_1.TabIndex = 3
        Me.txtF1a1b_1.Tag = ""
        Me.txtF1a1b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtF1a1b_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label23.Location = New System.Drawing.Point(24, 542)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(86, 14)
        Me.Label23.TabIndex = 207
        Me.Label23.Text = "b. 통증 강도"
        '
        'FormOneCheckQ
        '
        Me.FormOneCheckQ.AutoSize = True
        Me.FormOneCheckQ.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckQ.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckQ.Location = New System.Drawing.Point(27, 206)
        Me.FormOneCheckQ.Name = "chkF1_q"
        Me.FormOneCheckQ.Size = New System.Drawing.Size(261, 17)
        Me.FormOneCheckQ.TabIndex = 23
        Me.FormOneCheckQ.Text = "q. 척수성 근육위축 및 관련 증후군(G12)"
        Me.FormOneCheckQ.UseVisualStyleBackColor = False
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.White
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.optG2a_2)
        Me.Panel21.Controls.Add(Me.optG2a_0)
        Me.Panel21.Controls.Add(Me.optG2a_1)
        Me.Panel21.Location = New System.Drawing.Point(149, 515)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(494, 22)
        Me.Panel21.TabIndex = 52
        '
        'optG2a_2
        '
        Me.optG2a_2.AutoSize = True
        Me.optG2a_2.BackColor = System.Drawing.Color.Transparent
        Me.optG2a_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG2a_2.Location = New System.Drawing.Point(332, 1)
        Me.optG2a_2.Name = "optG2a_2"
        Me.optG2a_2.Size = New System.Drawing.Size(151, 18)
        Me.optG2a_2.TabIndex = 5
        Me.optG2a_2.Text = "2. 매일 통증이 있음"
        Me.optG2a_2.UseVisualStyleBackColor = False
        '
        'optG2a_0
        '
        Me.optG2a_0.AutoSize = True
        Me.optG2a_0.BackColor = System.Drawing.Color.Transparent
        Me.optG2a_0.Checked = True
        Me.optG2a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG2a_0.Location = New System.Drawing.Point(4, 1)
        Me.optG2a_0.Name = "optG2a_0"
        Me.optG2a_0.Size = New System.Drawing.Size(104, 18)
        Me.optG2a_0.TabIndex = 3
        Me.optG2a_0.TabStop = True
        Me.optG2a_0.Text = "0. 통증 없음"
        Me.optG2a_0.UseVisualStyleBackColor = False
        '
        'optG2a_1
        '
        Me.optG2a_1.AutoSize = True
        Me.optG2a_1.BackColor = System.Drawing.Color.Transparent
        Me.optG2a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG2a_1.Location = New System.Drawing.Point(114, 1)
        Me.optG2a_1.Name = "optG2a_1"
        Me.optG2a_1.Size = New System.Drawing.Size(212, 18)
        Me.optG2a_1.TabIndex = 4
        Me.optG2a_1.Text = "1. 통증은 있으나 매일은 아님"
        Me.optG2a_1.UseVisualStyleBackColor = False
        '
        'CheckF1_ab
        '
        Me.CheckF1_ab.AutoSize = True
        Me.CheckF1_ab.BackColor = System.Drawing.Color.Transparent
        Me.CheckF1_ab.Checked = True
        Me.CheckF1_ab.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckF1_ab.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckF1_ab.Location = New System.Drawing.Point(135, 282)
        Me.CheckF1_ab.Name = "chkF1_ab"
        Me.CheckF1_ab.Size = New System.Drawing.Size(102, 17)
        Me.CheckF1_ab.TabIndex = 34
        Me.CheckF1_ab.Text = "ab. 해당없음"
        Me.CheckF1_ab.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label22.Location = New System.Drawing.Point(24, 520)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(119, 14)
        Me.Label22.TabIndex = 205
        Me.Label22.Text = "a. 통증 발생 빈도"
        '
        'FormTwoCheckB
        '
        Me.FormTwoCheckB.AutoSize = True
        Me.FormTwoCheckB.BackColor = System.Drawing.Color.Transparent
        Me.FormTwoCheckB.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormTwoCheckB.Location = New System.Drawing.Point(244, 320)
        Me.FormTwoCheckB.Name = "chkF2_b"
        Me.FormTwoCheckB.Size = New System.Drawing.Size(156, 17)
        Me.FormTwoCheckB.TabIndex = 36
        Me.FormTwoCheckB.Text = "b. 영양성 소모증(E41)"
        Me.FormTwoCheckB.UseVisualStyleBackColor = False
        '
        'CheckG1_f
        '
        Me.CheckG1_f.AutoSize = True
        Me.CheckG1_f.BackColor = System.Drawing.Color.Transparent
        Me.CheckG1_f.Checked = True
        Me.CheckG1_f.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckG1_f.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckG1_f.Location = New System.Drawing.Point(274, 481)
        Me.CheckG1_f.Name = "chkG1_f"
        Me.CheckG1_f.Size = New System.Drawing.Size(115, 17)
        Me.CheckG1_f.TabIndex = 51
        Me.CheckG1_f.Text = "f. 해당사항없음"
        Me.CheckG1_f.UseVisualStyleBackColor = False
        '
        'chkF1_aa
        '
        Me.chkF1_aa.AutoSize = True
        Me.chkF1_aa.BackColor = System.Drawing.Color.Transparent
        Me.chkF1_aa.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkF1_aa.Location = New System.Drawing.Point(27, 282)
        Me.chkF1_aa.Name = "chkF1_aa"
        Me.chkF1_aa.Size = New System.Drawing.Size(76, 17)
        Me.chkF1_aa.TabIndex = 33
        Me.chkF1_aa.Text = "aa. 천식"
        Me.chkF1_aa.UseVisualStyleBackColor = False
        '
        'chkG1_e
        '
        Me.chkG1_e.AutoSize = True
        Me.chkG1_e.BackColor = System.Drawing.Color.Transparent
        Me.chkG1_e.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkG1_e.Location = New System.Drawing.Point(27, 481)
        Me.chkG1_e.Name = "chkG1_e"
        Me.chkG1_e.Size = New System.Drawing.Size(248, 17)
        Me.chkG1_e.TabIndex = 50
        Me.chkG1_e.Text = "e. 출혈.감염 등의 문제로 인한 루 관리"
        Me.chkG1_e.UseVisualStyleBackColor = False
        '
        'FormOneCheckP
        '
        Me.FormOneCheckP.AutoSize = True
        Me.FormOneCheckP.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckP.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckP.Location = New System.Drawing.Point(614, 187)
        Me.FormOneCheckP.Name = "chkF1_p"
        Me.FormOneCheckP.Size = New System.Drawing.Size(171, 17)
        Me.FormOneCheckP.TabIndex = 22
        Me.FormOneCheckP.Text = "p. 유전성 운동실조(G11)"
        Me.FormOneCheckP.UseVisualStyleBackColor = False
        '
        'pnlG1a_2
        '
        Me.pnlG1a_2.BackColor = System.Drawing.Color.White
        Me.pnlG1a_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlG1a_2.Controls.Add(Me.optG1a2_1)
        Me.pnlG1a_2.Controls.Add(Me.optG1a2_0)
        Me.pnlG1a_2.Enabled = False
        Me.pnlG1a_2.Location = New System.Drawing.Point(541, 434)
        Me.pnlG1a_2.Name = "pnlG1a_2"
        Me.pnlG1a_2.Size = New System.Drawing.Size(153, 22)
        Me.pnlG1a_2.TabIndex = 45
        '
        'optG1a2_1
        '
        Me.optG1a2_1.AutoSize = True
        Me.optG1a2_1.BackColor = System.Drawing.Color.Transparent
        Me.optG1a2_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG1a2_1.Location = New System.Drawing.Point(92, 1)
        Me.optG1a2_1.Name = "optG1a2_1"
        Me.optG1a2_1.Size = New System.Drawing.Size(57, 18)
        Me.optG1a2_1.TabIndex = 4
        Me.optG1a2_1.Text = "1. 예"
        Me.optG1a2_1.UseVisualStyleBackColor = False
        '
        'optG1a2_0
        '
        Me.optG1a2_0.AutoSize = True
        Me.optG1a2_0.BackColor = System.Drawing.Color.Transparent
        Me.optG1a2_0.Checked = True
        Me.optG1a2_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG1a2_0.Location = New System.Drawing.Point(3, 1)
        Me.optG1a2_0.Name = "optG1a2_0"
        Me.optG1a2_0.Size = New System.Drawing.Size(85, 18)
        Me.optG1a2_0.TabIndex = 3
        Me.optG1a2_0.TabStop = True
        Me.optG1a2_0.Text = "0. 아니오"
        Me.optG1a2_0.UseVisualStyleBackColor = False
        '
        'chkF1_z
        '
        Me.chkF1_z.AutoSize = True
        Me.chkF1_z.BackColor = System.Drawing.Color.Transparent
        Me.chkF1_z.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkF1_z.Location = New System.Drawing.Point(423, 263)
        Me.chkF1_z.Name = "chkF1_z"
        Me.chkF1_z.Size = New System.Drawing.Size(145, 17)
        Me.chkF1_z.TabIndex = 32
        Me.chkF1_z.Text = "z. 만성폐색성폐질환"
        Me.chkF1_z.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label21.Location = New System.Drawing.Point(242, 438)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(300, 14)
        Me.Label21.TabIndex = 201
        Me.Label21.Text = "a-2. 발열 원인을 찾는 검사와 처치 시행 여부 "
        '
        'FormTwoCheckC
        '
        Me.FormTwoCheckC.AutoSize = True
        Me.FormTwoCheckC.BackColor = System.Drawing.Color.Transparent
        Me.FormTwoCheckC.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormTwoCheckC.Location = New System.Drawing.Point(423, 320)
        Me.FormTwoCheckC.Name = "chkF2_c"
        Me.FormTwoCheckC.Size = New System.Drawing.Size(195, 17)
        Me.FormTwoCheckC.TabIndex = 37
        Me.FormTwoCheckC.Text = "c. 소모성 콰시오르코르(E42)"
        Me.FormTwoCheckC.UseVisualStyleBackColor = False
        '
        'LabelX78
        '
        Me.LabelX78.AutoSize = True
        Me.LabelX78.BackColor = System.Drawing.Color.Transparent
        Me.LabelX78.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX78.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX78.ForeColor = System.Drawing.Color.Black
        Me.LabelX78.Location = New System.Drawing.Point(14, 416)
        Me.LabelX78.Name = "LabelX78"
        Me.LabelX78.Size = New System.Drawing.Size(228, 19)
        Me.LabelX78.TabIndex = 146
        Me.LabelX78.Text = "1. 문제 상황(해당 항목에 모두 체크)"
        '
        'CheckG1A
        '
        Me.CheckG1A.AutoSize = True
        Me.CheckG1A.BackColor = System.Drawing.Color.Transparent
        Me.CheckG1A.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckG1A.Location = New System.Drawing.Point(27, 437)
        Me.CheckG1A.Name = "chkG1_a"
        Me.CheckG1A.Size = New System.Drawing.Size(55, 17)
        Me.CheckG1A.TabIndex = 43
        Me.CheckG1A.Text = "a. 열"
        Me.CheckG1A.UseVisualStyleBackColor = False
        '
        'LabelX27
        '
        Me.LabelX27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX27.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX27.FontBold = True
        Me.LabelX27.ForeColor = System.Drawing.Color.Blue
        Me.LabelX27.Location = New System.Drawing.Point(1, 397)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(918, 16)
        Me.LabelX27.TabIndex = 103
        Me.LabelX27.Text = "  G. 건 강 상 태"
        '
        'LabelX83
        '
        Me.LabelX83.AutoSize = True
        Me.LabelX83.BackColor = System.Drawing.Color.Transparent
        Me.LabelX83.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX83.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX83.ForeColor = System.Drawing.Color.Black
        Me.LabelX83.Location = New System.Drawing.Point(14, 683)
        Me.LabelX83.Name = "LabelX83"
        Me.LabelX83.Size = New System.Drawing.Size(78, 19)
        Me.LabelX83.TabIndex = 159
        Me.LabelX83.Text = "4. 말기질환"
        '
        'chkF1_y
        '
        Me.chkF1_y.AutoSize = True
        Me.chkF1_y.BackColor = System.Drawing.Color.Transparent
        Me.chkF1_y.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkF1_y.Location = New System.Drawing.Point(264, 263)
        Me.chkF1_y.Name = "chkF1_y"
        Me.chkF1_y.Size = New System.Drawing.Size(80, 17)
        Me.chkF1_y.TabIndex = 31
        Me.chkF1_y.Text = "y. 심부전"
        Me.chkF1_y.UseVisualStyleBackColor = False
        '
        'GroupOneCheckB
        '
        Me.GroupOneCheckB.AutoSize = True
        Me.GroupOneCheckB.BackColor = System.Drawing.Color.Transparent
        Me.GroupOneCheckB.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GroupOneCheckB.Location = New System.Drawing.Point(274, 458)
        Me.GroupOneCheckB.Name = "chkG1_b"
        Me.GroupOneCheckB.Size = New System.Drawing.Size(68, 17)
        Me.GroupOneCheckB.TabIndex = 46
        Me.GroupOneCheckB.Text = "b. 탈수"
        Me.GroupOneCheckB.UseVisualStyleBackColor = False
        '
        'FormOneCheckO
        '
        Me.FormOneCheckO.AutoSize = True
        Me.FormOneCheckO.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckO.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckO.Location = New System.Drawing.Point(423, 187)
        Me.FormOneCheckO.Name = "chkF1_o"
        Me.FormOneCheckO.Size = New System.Drawing.Size(128, 17)
        Me.FormOneCheckO.TabIndex = 21
        Me.FormOneCheckO.Text = "o. 헌팅톤병(G10)"
        Me.FormOneCheckO.UseVisualStyleBackColor = False
        '
        'GroupOneCheckC
        '
        Me.GroupOneCheckC.AutoSize = True
        Me.GroupOneCheckC.BackColor = System.Drawing.Color.Transparent
        Me.GroupOneCheckC.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GroupOneCheckC.Location = New System.Drawing.Point(347, 458)
        Me.GroupOneCheckC.Name = "chkG1_c"
        Me.GroupOneCheckC.Size = New System.Drawing.Size(68, 17)
        Me.GroupOneCheckC.TabIndex = 47
        Me.GroupOneCheckC.Text = "c. 구토"
        Me.GroupOneCheckC.UseVisualStyleBackColor = False
        '
        'chkF1_x
        '
        Me.chkF1_x.AutoSize = True
        Me.chkF1_x.BackColor = System.Drawing.Color.Transparent
        Me.chkF1_x.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkF1_x.Location = New System.Drawing.Point(135, 263)
        Me.chkF1_x.Name = "chkF1_x"
        Me.chkF1_x.Size = New System.Drawing.Size(93, 17)
        Me.chkF1_x.TabIndex = 30
        Me.chkF1_x.Text = "x. 고지혈증"
        Me.chkF1_x.UseVisualStyleBackColor = False
        '
        'GroupOneCheckD
        '
        Me.GroupOneCheckD.AutoSize = True
        Me.GroupOneCheckD.BackColor = System.Drawing.Color.Transparent
        Me.GroupOneCheckD.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GroupOneCheckD.Location = New System.Drawing.Point(420, 458)
        Me.GroupOneCheckD.Name = "chkG1_d"
        Me.GroupOneCheckD.Size = New System.Drawing.Size(178, 17)
        Me.GroupOneCheckD.TabIndex = 48
        Me.GroupOneCheckD.Text = "d. 수술3개월 이내 루 관리"
        Me.GroupOneCheckD.UseVisualStyleBackColor = False
        '
        'FormTwoCheckD
        '
        Me.FormTwoCheckD.AutoSize = True
        Me.FormTwoCheckD.BackColor = System.Drawing.Color.Transparent
        Me.FormTwoCheckD.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormTwoCheckD.Location = New System.Drawing.Point(27, 339)
        Me.FormTwoCheckD.Name = "chkF2_d"
        Me.FormTwoCheckD.Size = New System.Drawing.Size(314, 17)
        Me.FormTwoCheckD.TabIndex = 38
        Me.FormTwoCheckD.Text = "d. 상세불명의 중증 단백질-에너지 영양실조(E43)"
        Me.FormTwoCheckD.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label17.Location = New System.Drawing.Point(359, 129)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(114, 14)
        Me.Label17.TabIndex = 199
        Me.Label17.Text = "%   b-2. 검사일:"
        '
        'LabelX79
        '
        Me.LabelX79.AutoSize = True
        Me.LabelX79.BackColor = System.Drawing.Color.Transparent
        Me.LabelX79.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX79.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX79.ForeColor = System.Drawing.Color.Black
        Me.LabelX79.Location = New System.Drawing.Point(14, 501)
        Me.LabelX79.Name = "LabelX79"
        Me.LabelX79.Size = New System.Drawing.Size(51, 19)
        Me.LabelX79.TabIndex = 152
        Me.LabelX79.Text = "2. 통증"
        '
        'FormOneCheckN
        '
        Me.FormOneCheckN.AutoSize = True
        Me.FormOneCheckN.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckN.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckN.Location = New System.Drawing.Point(264, 187)
        Me.FormOneCheckN.Name = "chkF1_n"
        Me.FormOneCheckN.Size = New System.Drawing.Size(141, 17)
        Me.FormOneCheckN.TabIndex = 20
        Me.FormOneCheckN.Text = "n. 다발경화증(G35)"
        Me.FormOneCheckN.UseVisualStyleBackColor = False
        '
        'LabelX80
        '
        Me.LabelX80.AutoSize = True
        Me.LabelX80.BackColor = System.Drawing.Color.Transparent
        Me.LabelX80.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX80.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX80.ForeColor = System.Drawing.Color.Black
        Me.LabelX80.Location = New System.Drawing.Point(14, 633)
        Me.LabelX80.Name = "LabelX80"
        Me.LabelX80.Size = New System.Drawing.Size(78, 19)
        Me.LabelX80.TabIndex = 154
        Me.LabelX80.Text = "3. 낙상여부"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label19.Location = New System.Drawing.Point(80, 129)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(230, 14)
        Me.Label19.TabIndex = 198
        Me.Label19.Text = "b. 실시한 경우 기재     b-1.HbA1c"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label18.Location = New System.Drawing.Point(471, 81)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 14)
        Me.Label18.TabIndex = 194
        Me.Label18.Text = "mg/dl"
        '
        'FormOneCheckM
        '
        Me.FormOneCheckM.AutoSize = True
        Me.FormOneCheckM.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckM.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckM.Location = New System.Drawing.Point(27, 187)
        Me.FormOneCheckM.Name = "chkF1_m"
        Me.FormOneCheckM.Size = New System.Drawing.Size(191, 17)
        Me.FormOneCheckM.TabIndex = 19
        Me.FormOneCheckM.Text = "m. 근육의 원발성 장애(G71)"
        Me.FormOneCheckM.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label16.Location = New System.Drawing.Point(80, 81)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(213, 14)
        Me.Label16.TabIndex = 192
        Me.Label16.Text = "b. 실시한 경우 가장 최근 혈당치"
        '
        'FormTwoCheckF
        '
        Me.FormTwoCheckF.AutoSize = True
        Me.FormTwoCheckF.BackColor = System.Drawing.Color.Transparent
        Me.FormTwoCheckF.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormTwoCheckF.Location = New System.Drawing.Point(27, 358)
        Me.FormTwoCheckF.Name = "chkF2_f"
        Me.FormTwoCheckF.Size = New System.Drawing.Size(309, 17)
        Me.FormTwoCheckF.TabIndex = 40
        Me.FormTwoCheckF.Text = "f. 단백질-에너지 영양실조로 인한 발육지연(E45)"
        Me.FormTwoCheckF.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label15.Location = New System.Drawing.Point(55, 58)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(304, 14)
        Me.Label15.TabIndex = 191
        Me.Label15.Text = "(1) a. 혈당검사 (1일 3회 이상)매일 실시 여부 "
        '
        'FormOneCheckL
        '
        Me.FormOneCheckL.AutoSize = True
        Me.FormOneCheckL.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckL.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckL.Location = New System.Drawing.Point(423, 168)
        Me.FormOneCheckL.Name = "chkF1_l"
        Me.FormOneCheckL.Size = New System.Drawing.Size(269, 17)
        Me.FormOneCheckL.TabIndex = 18
        Me.FormOneCheckL.Text = "l. 중증근무력증 및 기타 근신경 장애(G70)"
        Me.FormOneCheckL.UseVisualStyleBackColor = False
        '
        'chkF1_a
        '
        Me.chkF1_a.AutoSize = True
        Me.chkF1_a.BackColor = System.Drawing.Color.Transparent
        Me.chkF1_a.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkF1_a.Location = New System.Drawing.Point(27, 38)
        Me.chkF1_a.Name = "chkF1_a"
        Me.chkF1_a.Size = New System.Drawing.Size(370, 17)
        Me.chkF1_a.TabIndex = 1
        Me.chkF1_a.Text = "a. 당뇨(☞ 당뇨에 `√`표 한 경우만 아래 (1),(2) 문항에 응답)"
        Me.chkF1_a.UseVisualStyleBackColor = False
        '
        'FormOneCheckK
        '
        Me.FormOneCheckK.AutoSize = True
        Me.FormOneCheckK.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckK.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckK.Location = New System.Drawing.Point(264, 168)
        Me.FormOneCheckK.Name = "chkF1_k"
        Me.FormOneCheckK.Size = New System.Drawing.Size(92, 17)
        Me.FormOneCheckK.TabIndex = 17
        Me.FormOneCheckK.Text = "k. 척수손상"
        Me.FormOneCheckK.UseVisualStyleBackColor = False
        '
        'SectionF1DateInput2
        '
        '
        '
        '
        Me.SectionF1DateInput2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SectionF1DateInput2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.SectionF1DateInput2.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.SectionF1DateInput2.Enabled = False
        Me.SectionF1DateInput2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionF1DateInput2.ForeColor = System.Drawing.Color.Red
        Me.SectionF1DateInput2.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        '
        '
        '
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
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.SectionF1DateInput2.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionF1DateInput2.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.SectionF1DateInput2.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.SectionF1DateInput2.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.SectionF1DateInput2.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.SectionF1DateInput2.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionF1DateInput2.MonthCalendar.TodayButtonVisible = True
        Me.SectionF1DateInput2.Name = "dtiF1a2b_2"
        Me.SectionF1DateInput2.Size = New System.Drawing.Size(102, 22)
        Me.SectionF1DateInput2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.SectionF1DateInput2.TabIndex = 7
        '
        'CheckF2_h
        '
        Me.CheckF2_h.AutoSize = True
        Me.CheckF2_h.BackColor = System.Drawing.Color.Transparent
        Me.CheckF2_h.Checked = True
        Me.CheckF2_h.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckF2_h.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckF2_h.Location = New System.Drawing.Point(27, 377)
        Me.CheckF2_h.Name = "chkF2_h"
        Me.CheckF2_h.Size = New System.Drawing.Size(124, 17)
        Me.CheckF2_h.TabIndex = 42
        Me.CheckF2_h.Text = "h. 해당사항 없음"
        Me.CheckF2_h.UseVisualStyleBackColor = False
        '
        'chkF1_b
        '
        Me.chkF1_b.AutoSize = True
        Me.chkF1_b.BackColor = System.Drawing.Color.Transparent
        Me.chkF1_b.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkF1_b.Location = New System.Drawing.Point(27, 149)
        Me.chkF1_b.Name = "chkF1_b"
        Me.chkF1_b.Size = New System.Drawing.Size(81, 17)
        Me.chkF1_b.TabIndex = 8
        Me.chkF1_b.Text = "b. 고혈압"
        Me.chkF1_b.UseVisualStyleBackColor = False
        '
        'FormOneCheckJ
        '
        Me.FormOneCheckJ.AutoSize = True
        Me.FormOneCheckJ.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckJ.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckJ.Location = New System.Drawing.Point(135, 168)
        Me.FormOneCheckJ.Name = "chkF1_j"
        Me.FormOneCheckJ.Size = New System.Drawing.Size(123, 17)
        Me.FormOneCheckJ.TabIndex = 16
        Me.FormOneCheckJ.Text = "j. 파킨슨병(G20)"
        Me.FormOneCheckJ.UseVisualStyleBackColor = False
        '
        'chkF1_c
        '
        Me.chkF1_c.AutoSize = True
        Me.chkF1_c.BackColor = System.Drawing.Color.Transparent
        Me.chkF1_c.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkF1_c.Location = New System.Drawing.Point(135, 149)
        Me.chkF1_c.Name = "chkF1_c"
        Me.chkF1_c.Size = New System.Drawing.Size(94, 17)
        Me.chkF1_c.TabIndex = 9
        Me.chkF1_c.Text = "c. 요로감염"
        Me.chkF1_c.UseVisualStyleBackColor = False
        '
        'FormOneCheckI
        '
        Me.FormOneCheckI.AutoSize = True
        Me.FormOneCheckI.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckI.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckI.Location = New System.Drawing.Point(27, 168)
        Me.FormOneCheckI.Name = "chkF1_i"
        Me.FormOneCheckI.Size = New System.Drawing.Size(102, 17)
        Me.FormOneCheckI.TabIndex = 15
        Me.FormOneCheckI.Text = "i. 뇌혈관질환"
        Me.FormOneCheckI.UseVisualStyleBackColor = False
        '
        'chkF1_d
        '
        Me.chkF1_d.AutoSize = True
        Me.chkF1_d.BackColor = System.Drawing.Color.Transparent
        Me.chkF1_d.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkF1_d.Location = New System.Drawing.Point(264, 149)
        Me.chkF1_d.Name = "chkF1_d"
        Me.chkF1_d.Size = New System.Drawing.Size(120, 17)
        Me.chkF1_d.TabIndex = 10
        Me.chkF1_d.Text = "d. 말초혈관질환"
        Me.chkF1_d.UseVisualStyleBackColor = False
        '
        'chkF1_e
        '
        Me.chkF1_e.AutoSize = True
        Me.chkF1_e.BackColor = System.Drawing.Color.Transparent
        Me.chkF1_e.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkF1_e.Location = New System.Drawing.Point(423, 149)
        Me.chkF1_e.Name = "chkF1_e"
        Me.chkF1_e.Size = New System.Drawing.Size(94, 17)
        Me.chkF1_e.TabIndex = 11
        Me.chkF1_e.Text = "e. 하지마비"
        Me.chkF1_e.UseVisualStyleBackColor = False
        '
        'FormOneCheckG
        '
        Me.FormOneCheckG.AutoSize = True
        Me.FormOneCheckG.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckG.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckG.Location = New System.Drawing.Point(614, 149)
        Me.FormOneCheckG.Name = "chkF1_g"
        Me.FormOneCheckG.Size = New System.Drawing.Size(81, 17)
        Me.FormOneCheckG.TabIndex = 13
        Me.FormOneCheckG.Text = "g. 편마비"
        Me.FormOneCheckG.UseVisualStyleBackColor = False
        '
        'FormOneCheckF
        '
        Me.FormOneCheckF.AutoSize = True
        Me.FormOneCheckF.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckF.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckF.Location = New System.Drawing.Point(523, 149)
        Me.FormOneCheckF.Name = "chkF1_f"
        Me.FormOneCheckF.Size = New System.Drawing.Size(89, 17)
        Me.FormOneCheckF.TabIndex = 12
        Me.FormOneCheckF.Text = "f. 사지마비"
        Me.FormOneCheckF.UseVisualStyleBackColor = False
        '
        'tabiFG
        '
        Me.tabiFG.AttachedControl = Me.pnlMain_FG
        Me.tabiFG.Name = "tabiFG"
        Me.tabiFG.Text = "F.질병/G.건강"
        '
        'pnlMain_HI
        '
        Me.pnlMain_HI.AutoScroll = True
        Me.pnlMain_HI.Controls.Add(Me.btnH4)
        Me.pnlMain_HI.Controls.Add(Me.pnlI5e)
        Me.pnlMain_HI.Controls.Add(Me.CheckI5_h)
        Me.pnlMain_HI.Controls.Add(Me.H3bInput)
        Me.pnlMain_HI.Controls.Add(Me.Label71)
        Me.pnlMain_HI.Controls.Add(Me.Label70)
    End Sub
End Class
End Namespace
