Namespace dalnoRen
Partial Class 환자평가표090
    Inherits System.Windows.Forms.UserControl

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.btnK1e_1.Location = New System.Drawing.Point(385, 297)
        Me.btnK1e_1.Name = "btnK1e_1"
        Me.btnK1e_1.Size = New System.Drawing.Size(25, 22)
        Me.btnK1e_1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnK1e_1.Symbol = ChrW(&HF002)
        Me.btnK1e_1.SymbolSize = 13.0!
        Me.btnK1e_1.TabIndex = 249
        Me.btnK1e_1.TabStop = False
        Me.btnK1e_1.Tag = "Select"
        Me.btnK1e_1.TextColor = System.Drawing.Color.White
        'Panel40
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
        'optJ4_4
        Me.optJ4_4.AutoSize = True
        Me.optJ4_4.BackColor = System.Drawing.Color.Transparent
        Me.optJ4_4.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ4_4.Location = New System.Drawing.Point(393, 1)
        Me.optJ4_4.Name = "optJ4_4"
        Me.optJ4_4.Size = New System.Drawing.Size(97, 17)
        Me.optJ4_4.TabIndex = 10
        Me.optJ4_4.Text = "4. 15개 이상"
        Me.optJ4_4.UseVisualStyleBackColor = False
        'optJ4_3
        Me.optJ4_3.AutoSize = True
        Me.optJ4_3.BackColor = System.Drawing.Color.Transparent
        Me.optJ4_3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ4_3.Location = New System.Drawing.Point(275, 1)
        Me.optJ4_3.Name = "optJ4_3"
        Me.optJ4_3.Size = New System.Drawing.Size(112, 17)
        Me.optJ4_3.TabIndex = 9
        Me.optJ4_3.Text = "3. 10개 ~ 14개"
        Me.optJ4_3.UseVisualStyleBackColor = False
        'optJ4_2
        Me.optJ4_2.AutoSize = True
        Me.optJ4_2.BackColor = System.Drawing.Color.Transparent
        Me.optJ4_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ4_2.Location = New System.Drawing.Point(171, 1)
        Me.optJ4_2.Name = "optJ4_2"
        Me.optJ4_2.Size = New System.Drawing.Size(98, 17)
        Me.optJ4_2.TabIndex = 8
        Me.optJ4_2.Text = "2. 5개 ~ 9개"
        Me.optJ4_2.UseVisualStyleBackColor = False
        'optJ4_1
        Me.optJ4_1.AutoSize = True
        Me.optJ4_1.BackColor = System.Drawing.Color.Transparent
        Me.optJ4_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ4_1.Location = New System.Drawing.Point(75, 1)
        Me.optJ4_1.Name = "optJ4_1"
        Me.optJ4_1.Size = New System.Drawing.Size(90, 17)
        Me.optJ4_1.TabIndex = 7
        Me.optJ4_1.Text = "1. 5개 미만"
        Me.optJ4_1.UseVisualStyleBackColor = False
        'optJ4_0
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
        'LabelX108
        Me.LabelX108.AutoSize = True
        Me.LabelX108.BackColor = System.Drawing.Color.Transparent
        Me.LabelX108.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX108.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX108.ForeColor = System.Drawing.Color.Black
        Me.LabelX108.Location = New System.Drawing.Point(13, 235)
        Me.LabelX108.Name = "LabelX108"
        Me.LabelX108.Size = New System.Drawing.Size(224, 19)
        Me.LabelX108.TabIndex = 115
        Me.LabelX108.Text = "1.특수 처치(해당 항목에 모두 체크)"
        'pnlK1j_2
        Me.pnlK1j_2.BackColor = System.Drawing.Color.White
        Me.pnlK1j_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlK1j_2.Controls.Add(Me.optK1j2_1)
        Me.pnlK1j_2.Controls.Add(Me.optK1j2_0)
        Me.pnlK1j_2.Enabled = False
        Me.pnlK1j_2.Location = New System.Drawing.Point(452, 345)
        Me.pnlK1j_2.Name = "pnlK1j_2"
        Me.pnlK1j_2.Size = New System.Drawing.Size(153, 22)
        Me.pnlK1j_2.TabIndex = 18
        'optK1j2_1
        Me.optK1j2_1.AutoSize = True
        Me.optK1j2_1.BackColor = System.Drawing.Color.Transparent
        Me.optK1j2_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optK1j2_1.Location = New System.Drawing.Point(92, 1)
        Me.optK1j2_1.Name = "optK1j2_1"
        Me.optK1j2_1.Size = New System.Drawing.Size(53, 17)
        Me.optK1j2_1.TabIndex = 4
        Me.optK1j2_1.Text = "1. 예"
        Me.optK1j2_1.UseVisualStyleBackColor = False
        'optK1j2_0
        Me.optK1j2_0.AutoSize = True
        Me.optK1j2_0.BackColor = System.Drawing.Color.Transparent
        Me.optK1j2_0.Checked = True
        Me.optK1j2_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optK1j2_0.Location = New System.Drawing.Point(3, 1)
        Me.optK1j2_0.Name = "optK1j2_0"
        Me.optK1j2_0.Size = New System.Drawing.Size(79, 17)
        Me.optK1j2_0.TabIndex = 3
        Me.optK1j2_0.TabStop = True
        Me.optK1j2_0.Text = "0. 아니오"
        Me.optK1j2_0.UseVisualStyleBackColor = False
        'chkK1_a
        Me.ChecklistK1ItemA.AutoSize = True
        Me.ChecklistK1ItemA.BackColor = System.Drawing.Color.Transparent
        Me.ChecklistK1ItemA.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ChecklistK1ItemA.Location = New System.Drawing.Point(35, 258)
        Me.ChecklistK1ItemA.Name = "chkK1_a"
        Me.ChecklistK1ItemA.Size = New System.Drawing.Size(167, 17)
        Me.ChecklistK1ItemA.TabIndex = 5
        Me.ChecklistK1ItemA.Text = "a. 정맥주사에 의한 투약"
        Me.ChecklistK1ItemA.UseVisualStyleBackColor = False
        'LabelX16
        Me.LabelX16.AutoSize = True
        Me.LabelX16.BackColor = System.Drawing.Color.Transparent
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX16.ForeColor = System.Drawing.Color.Black
        Me.LabelX16.Location = New System.Drawing.Point(13, 165)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(499, 19)
        Me.LabelX16.TabIndex = 217
        Me.LabelX16.Text = "4.복용한 의약품 수( 지난 7일 동안 매일 복용한 의약품 수를 기재(제품명 기준)  )"
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label47.Location = New System.Drawing.Point(373, 348)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(73, 14)
        Me.Label47.TabIndex = 227
        Me.Label47.Text = "j-2 병원용"
        'LabelX31
        Me.LabelX31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX31.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.FontBold = True
        Me.LabelX31.ForeColor = System.Drawing.Color.Blue
        Me.LabelX31.Location = New System.Drawing.Point(1, 213)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(813, 16)
        Me.LabelX31.TabIndex = 112
        Me.LabelX31.Text = "  K. 특수 처치 및 전문재활 치료"
        'chkK1_e
        Me.ChecklistK1ItemE.AutoSize = True
        Me.ChecklistK1ItemE.BackColor = System.Drawing.Color.Transparent
        Me.ChecklistK1ItemE.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ChecklistK1ItemE.Location = New System.Drawing.Point(35, 302)
        Me.ChecklistK1ItemE.Name = "chkK1_e"
        Me.ChecklistK1ItemE.Size = New System.Drawing.Size(94, 17)
        Me.ChecklistK1ItemE.TabIndex = 9
        Me.ChecklistK1ItemE.Text = "e. 산소요법"
        Me.ChecklistK1ItemE.UseVisualStyleBackColor = False
        'LabelX12
        Me.LabelX12.AutoSize = True
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX12.ForeColor = System.Drawing.Color.Black
        Me.LabelX12.Location = New System.Drawing.Point(13, 69)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(752, 19)
        Me.LabelX12.TabIndex = 213
        Me.LabelX12.Text = "2. 행동심리증상에 대한 약물 치료 여부( 망상, 환각, 초조-공격성, 탈억제, 케어에 대한 저항, 배회에 대한 약물 치료 여부 )"
        'chkK1_b
        Me.chkK1_b.AutoSize = True
        Me.chkK1_b.BackColor = System.Drawing.Color.Transparent
        Me.chkK1_b.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkK1_b.Location = New System.Drawing.Point(35, 279)
        Me.chkK1_b.Name = "chkK1_b"
        Me.chkK1_b.Size = New System.Drawing.Size(141, 17)
        Me.chkK1_b.TabIndex = 6
        Me.chkK1_b.Text = "b. 배뇨관련 루 관리"
        Me.chkK1_b.UseVisualStyleBackColor = False
        'Panel39
        Me.Panel39.BackColor = System.Drawing.Color.White
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Controls.Add(Me.optJ3_1)
        Me.Panel39.Controls.Add(Me.optJ3_0)
        Me.Panel39.Location = New System.Drawing.Point(37, 137)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(153, 22)
        Me.Panel39.TabIndex = 3
        'optJ3_1
        Me.optJ3_1.AutoSize = True
        Me.optJ3_1.BackColor = System.Drawing.Color.Transparent
        Me.optJ3_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ3_1.Location = New System.Drawing.Point(92, 1)
        Me.optJ3_1.Name = "optJ3_1"
        Me.optJ3_1.Size = New System.Drawing.Size(53, 17)
        Me.optJ3_1.TabIndex = 4
        Me.optJ3_1.Text = "1. 예"
        Me.optJ3_1.UseVisualStyleBackColor = False
        'optJ3_0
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
        'chkK1_j
        Me.chkK1_j.AutoSize = True
        Me.chkK1_j.BackColor = System.Drawing.Color.Transparent
        Me.chkK1_j.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkK1_j.Location = New System.Drawing.Point(35, 348)
        Me.chkK1_j.Name = "chkK1_j"
        Me.chkK1_j.Size = New System.Drawing.Size(102, 17)
        Me.chkK1_j.TabIndex = 16
        Me.chkK1_j.Text = "j. 인공호흡기"
        Me.chkK1_j.UseVisualStyleBackColor = False
        'Panel38
        Me.Panel38.BackColor = System.Drawing.Color.White
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Controls.Add(Me.optJ2_1)
        Me.Panel38.Controls.Add(Me.optJ2_0)
        Me.Panel38.Location = New System.Drawing.Point(37, 89)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(153, 22)
        Me.Panel38.TabIndex = 2
        'optJ2_1
        Me.optJ2_1.AutoSize = True
        Me.optJ2_1.BackColor = System.Drawing.Color.Transparent
        Me.optJ2_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ2_1.Location = New System.Drawing.Point(92, 1)
        Me.optJ2_1.Name = "optJ2_1"
        Me.optJ2_1.Size = New System.Drawing.Size(53, 17)
        Me.optJ2_1.TabIndex = 4
        Me.optJ2_1.Text = "1. 예"
        Me.optJ2_1.UseVisualStyleBackColor = False
        'optJ2_0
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
        'pnlK1j_1
        Me.pnlK1j_1.BackColor = System.Drawing.Color.White
        Me.pnlK1j_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlK1j_1.Controls.Add(Me.optK1j1_1)
        Me.pnlK1j_1.Controls.Add(Me.optK1j1_0)
        Me.pnlK1j_1.Enabled = False
        Me.pnlK1j_1.Location = New System.Drawing.Point(214, 345)
        Me.pnlK1j_1.Name = "pnlK1j_1"
        Me.pnlK1j_1.Size = New System.Drawing.Size(153, 22)
        Me.pnlK1j_1.TabIndex = 17
        'optK1j1_1
        Me.optK1j1_1.AutoSize = True
        Me.optK1j1_1.BackColor = System.Drawing.Color.Transparent
        Me.optK1j1_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optK1j1_1.Location = New System.Drawing.Point(92, 1)
        Me.optK1j1_1.Name = "optK1j1_1"
        Me.optK1j1_1.Size = New System.Drawing.Size(53, 17)
        Me.optK1j1_1.TabIndex = 4
        Me.optK1j1_1.Text = "1. 예"
        Me.optK1j1_1.UseVisualStyleBackColor = False
        'optK1j1_0
        Me.optK1j1_0.AutoSize = True
        Me.optK1j1_0.BackColor = System.Drawing.Color.Transparent
        Me.optK1j1_0.Checked = True
        Me.optK1j1_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optK1j1_0.Location = New System.Drawing.Point(3, 1)
        Me.optK1j1_0.Name = "optK1j1_0"
        Me.optK1j1_0.Size = New System.Drawing.Size(79, 17)
        Me.optK1j1_0.TabIndex = 3
        Me.optK1j1_0.TabStop = True
        Me.optK1j1_0.Text = "0. 아니오"
        Me.optK1j1_0.UseVisualStyleBackColor = False
        'LabelX15
        Me.LabelX15.AutoSize = True
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX15.ForeColor = System.Drawing.Color.Black
        Me.LabelX15.Location = New System.Drawing.Point(13, 117)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(173, 19)
        Me.LabelX15.TabIndex = 215
        Me.LabelX15.Text = "3. 치매관련 약제 투여 여부"
        'chkK1_k
        Me.chkK1_k.AutoSize = True
        Me.chkK1_k.BackColor = System.Drawing.Color.Transparent
        Me.chkK1_k.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkK1_k.Location = New System.Drawing.Point(35, 371)
        Me.chkK1_k.Name = "chkK1_k"
        Me.chkK1_k.Size = New System.Drawing.Size(118, 17)
        Me.chkK1_k.TabIndex = 19
        Me.chkK1_k.Text = "k. 중심정맥영양"
        Me.chkK1_k.UseVisualStyleBackColor = False
        'chkK1_c
        Me.chkK1_c.AutoSize = True
        Me.chkK1_c.BackColor = System.Drawing.Color.Transparent
        Me.chkK1_c.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkK1_c.Location = New System.Drawing.Point(182, 279)
        Me.chkK1_c.Name = "chkK1_c"
        Me.chkK1_c.Size = New System.Drawing.Size(141, 17)
        Me.chkK1_c.TabIndex = 7
        Me.chkK1_c.Text = "c. 배변관련 루 관리"
        Me.chkK1_c.UseVisualStyleBackColor = False
        'LabelX110
        Me.LabelX110.BackColor = System.Drawing.Color.Transparent
        Me.LabelX110.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX110.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX110.Location = New System.Drawing.Point(553, 400)
        Me.LabelX110.Name = "LabelX110"
        Me.LabelX110.Size = New System.Drawing.Size(19, 20)
        Me.LabelX110.TabIndex = 130
        Me.LabelX110.Text = "일"
        'chkK1_i
        Me.chkK1_i.AutoSize = True
        Me.chkK1_i.BackColor = System.Drawing.Color.Transparent
        Me.chkK1_i.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkK1_i.Location = New System.Drawing.Point(502, 325)
        Me.chkK1_i.Name = "chkK1_i"
        Me.chkK1_i.Size = New System.Drawing.Size(63, 17)
        Me.chkK1_i.TabIndex = 15
        Me.chkK1_i.Text = "i. 수혈"
        Me.chkK1_i.UseVisualStyleBackColor = False
        'txtK2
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
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label46.Location = New System.Drawing.Point(135, 349)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(73, 14)
        Me.Label46.TabIndex = 225
        Me.Label46.Text = "j-1 개인용"
        'chkK1_d
        Me.chkK1_d.AutoSize = True
        Me.chkK1_d.BackColor = System.Drawing.Color.Transparent
        Me.chkK1_d.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkK1_d.Location = New System.Drawing.Point(329, 279)
        Me.chkK1_d.Name = "chkK1_d"
        Me.chkK1_d.Size = New System.Drawing.Size(141, 17)
        Me.chkK1_d.TabIndex = 8
        Me.chkK1_d.Text = "d. 영양관련 루 관리"
        Me.chkK1_d.UseVisualStyleBackColor = False
        'LabelX17
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX17.Location = New System.Drawing.Point(595, 300)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(19, 20)
        Me.LabelX17.TabIndex = 223
        Me.LabelX17.Text = "일"
        'chkK1_h
        Me.chkK1_h.AutoSize = True
        Me.chkK1_h.BackColor = System.Drawing.Color.Transparent
        Me.chkK1_h.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkK1_h.Location = New System.Drawing.Point(355, 325)
        Me.chkK1_h.Name = "chkK1_h"
        Me.chkK1_h.Size = New System.Drawing.Size(137, 17)
        Me.chkK1_h.TabIndex = 14
        Me.chkK1_h.Text = "h. 기관절개관 관리"
        Me.chkK1_h.UseVisualStyleBackColor = False
        'chkK1_g
        Me.chkK1_g.AutoSize = True
        Me.chkK1_g.BackColor = System.Drawing.Color.Transparent
        Me.chkK1_g.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkK1_g.Location = New System.Drawing.Point(208, 325)
        Me.chkK1_g.Name = "chkK1_g"
        Me.chkK1_g.Size = New System.Drawing.Size(68, 17)
        Me.chkK1_g.TabIndex = 13
        Me.chkK1_g.Text = "g. 흡인"
        Me.chkK1_g.UseVisualStyleBackColor = False
        'chkK1_f
        Me.chkK1_f.AutoSize = True
        Me.chkK1_f.BackColor = System.Drawing.Color.Transparent
        Me.chkK1_f.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkK1_f.Location = New System.Drawing.Point(35, 325)
        Me.chkK1_f.Name = "chkK1_f"
        Me.chkK1_f.Size = New System.Drawing.Size(162, 17)
        Me.chkK1_f.TabIndex = 12
        Me.chkK1_f.Text = "f. 하기도 증기흡입 치료"
        Me.chkK1_f.UseVisualStyleBackColor = False
        'chkK1_l
        Me.chkK1_l.AutoSize = True
        Me.chkK1_l.BackColor = System.Drawing.Color.Transparent
        Me.chkK1_l.Checked = True
        Me.chkK1_l.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkK1_l.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkK1_l.Location = New System.Drawing.Point(208, 371)
        Me.chkK1_l.Name = "chkK1_l"
        Me.chkK1_l.Size = New System.Drawing.Size(119, 17)
        Me.chkK1_l.TabIndex = 20
        Me.chkK1_l.Text = "l. 해당사항 없음"
        Me.chkK1_l.UseVisualStyleBackColor = False
        'LabelX109
        Me.LabelX109.AutoSize = True
        Me.LabelX109.BackColor = System.Drawing.Color.Transparent
        Me.LabelX109.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX109.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX109.ForeColor = System.Drawing.Color.Black
        Me.LabelX109.Location = New System.Drawing.Point(13, 400)
        Me.LabelX109.Name = "LabelX109"
        Me.LabelX109.Size = New System.Drawing.Size(496, 19)
        Me.LabelX109.TabIndex = 128
        Me.LabelX109.Text = "2. 지난 7일동안 전문재활치료를 실시한 날 수(실시한 날이 없는 경우 `0'을 기재)"
        'tabiJK
        Me.tabiJK.AttachedControl = Me.pnlMain_JK
        Me.tabiJK.Name = "tabiJK"
        Me.tabiJK.Text = "J.투약/K.처치및재활"
        'pnlMain_A
        Me.pnlMain_A.AutoScroll = True
        Me.pnlMain_A.Controls.Add(Me.btnEraseNur)
        Me.pnlMain_A.Controls.Add(Me.btnEraseDoc)
        Me.pnlMain_A.Controls.Add(Me.LabelX7)
        Me.pnlMain_A.Controls.Add(Me.btnA9)
        Me.pnlMain_A.Controls.Add(Me.txtA9L)
        Me.pnlMain_A.Controls.Add(Me.txtA9H)
        Me.pnlMain_A.Controls.Add(Me.PanelA10)
        Me.pnlMain_A.Controls.Add(Me.PanelA14)
        Me.pnlMain_A.Controls.Add(Me.pnlA13)
        Me.pnlMain_A.Controls.Add(Me.PanelA12b)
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
        Me.pnlMain_A.Controls.Add(Me.pnlA5)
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
        Me.pnlMain_A.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlMain_A.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlMain_A.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pnlMain_A.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnlMain_A.Style.GradientAngle = 90
        Me.pnlMain_A.TabIndex = 8
        Me.pnlMain_A.TabItem = Me.tabiA
        'btnEraseNur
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
        'btnEraseDoc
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
        'LabelX7
        Me.LabelX7.AutoSize = True
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.Black
        Me.LabelX7.Location = New System.Drawing.Point(14, 184)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(51, 19)
        Me.LabelX7.TabIndex = 237
        Me.LabelX7.Text = "9. 혈압"
        'btnA9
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
        'txtA9L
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
        'txtA9H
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
        'pnlA10
        Me.PanelA10.BackColor = System.Drawing.Color.Transparent
        Me.PanelA10.Controls.Add(Me.A10dPanel)
        Me.PanelA10.Controls.Add(Me.A10cPanel)
        Me.PanelA10.Controls.Add(Me.A10bPanel)
        Me.PanelA10.Controls.Add(Me.A10aPanel)
        Me.PanelA10.Controls.Add(Me.Label57)
        Me.PanelA10.Controls.Add(Me.Label56)
        Me.PanelA10.Controls.Add(Me.Label55)
        Me.PanelA10.Controls.Add(Me.Label54)
        Me.PanelA10.Enabled = False
        Me.PanelA10.Location = New System.Drawing.Point(22, 230)
        Me.PanelA10.Name = "pnlA10"
        Me.PanelA10.Size = New System.Drawing.Size(789, 45)
        Me.PanelA10.TabIndex = 6
        'pnlA10d
        Me.A10dPanel.BackColor = System.Drawing.Color.White
        Me.A10dPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A10dPanel.Controls.Add(Me.optA10d_0)
        Me.A10dPanel.Controls.Add(Me.optA10d_1)
        Me.A10dPanel.Location = New System.Drawing.Point(627, 23)
        Me.A10dPanel.Name = "pnlA10d"
        Me.A10dPanel.Size = New System.Drawing.Size(153, 21)
        Me.A10dPanel.TabIndex = 9
        'optA10d_0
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
        'optA10d_1
        Me.optA10d_1.AutoSize = True
        Me.optA10d_1.BackColor = System.Drawing.Color.Transparent
        Me.optA10d_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA10d_1.Location = New System.Drawing.Point(92, 0)
        Me.optA10d_1.Name = "optA10d_1"
        Me.optA10d_1.Size = New System.Drawing.Size(57, 18)
        Me.optA10d_1.TabIndex = 6
        Me.optA10d_1.Text = "1. 예"
        Me.optA10d_1.UseVisualStyleBackColor = False
        'pnlA10c
        Me.A10cPanel.BackColor = System.Drawing.Color.White
        Me.A10cPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A10cPanel.Controls.Add(Me.optA10c_0)
        Me.A10cPanel.Controls.Add(Me.optA10c_1)
        Me.A10cPanel.Location = New System.Drawing.Point(229, 23)
        Me.A10cPanel.Name = "pnlA10c"
        Me.A10cPanel.Size = New System.Drawing.Size(153, 21)
        Me.A10cPanel.TabIndex = 8
        'optA10c_0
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
        'optA10c_1
        Me.optA10c_1.AutoSize = True
        Me.optA10c_1.BackColor = System.Drawing.Color.Transparent
        Me.optA10c_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA10c_1.Location = New System.Drawing.Point(92, 0)
        Me.optA10c_1.Name = "optA10c_1"
        Me.optA10c_1.Size = New System.Drawing.Size(57, 18)
        Me.optA10c_1.TabIndex = 6
        Me.optA10c_1.Text = "1. 예"
        Me.optA10c_1.UseVisualStyleBackColor = False
        'pnlA10b
        Me.A10bPanel.BackColor = System.Drawing.Color.White
        Me.A10bPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A10bPanel.Controls.Add(Me.optA10b_0)
        Me.A10bPanel.Controls.Add(Me.optA10b_1)
        Me.A10bPanel.Location = New System.Drawing.Point(627, 1)
        Me.A10bPanel.Name = "pnlA10b"
        Me.A10bPanel.Size = New System.Drawing.Size(153, 21)
        Me.A10bPanel.TabIndex = 7
        'optA10b_0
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
        'optA10b_1
        Me.optA10b_1.AutoSize = True
        Me.optA10b_1.BackColor = System.Drawing.Color.Transparent
        Me.optA10b_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA10b_1.Location = New System.Drawing.Point(92, 0)
        Me.optA10b_1.Name = "optA10b_1"
        Me.optA10b_1.Size = New System.Drawing.Size(57, 18)
        Me.optA10b_1.TabIndex = 6
        Me.optA10b_1.Text = "1. 예"
        Me.optA10b_1.UseVisualStyleBackColor = False
        'pnlA10a
        Me.A10aPanel.BackColor = System.Drawing.Color.White
        Me.A10aPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A10aPanel.Controls.Add(Me.optA10a_0)
        Me.A10aPanel.Controls.Add(Me.optA10a_1)
        Me.A10aPanel.Location = New System.Drawing.Point(229, 1)
        Me.A10aPanel.Name = "pnlA10a"
        Me.A10aPanel.Size = New System.Drawing.Size(153, 21)
        Me.A10aPanel.TabIndex = 6
        'optA10a_0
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
        'optA10a_1
        Me.optA10a_1.AutoSize = True
        Me.optA10a_1.BackColor = System.Drawing.Color.Transparent
        Me.optA10a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA10a_1.Location = New System.Drawing.Point(92, 0)
        Me.optA10a_1.Name = "optA10a_1"
        Me.optA10a_1.Size = New System.Drawing.Size(57, 18)
        Me.optA10a_1.TabIndex = 6
        Me.optA10a_1.Text = "1. 예"
        Me.optA10a_1.UseVisualStyleBackColor = False
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label57.Location = New System.Drawing.Point(392, 25)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(234, 14)
        Me.Label57.TabIndex = 241
        Me.Label57.Text = "d. 식사(하루 세끼) 챙겨먹는지 여부"
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label56.Location = New System.Drawing.Point(-3, 25)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(225, 14)
        Me.Label56.TabIndex = 240
        Me.Label56.Text = "c. 운동(주4일이상, 30분이상)여부"
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label55.Location = New System.Drawing.Point(392, 3)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(180, 14)
        Me.Label55.TabIndex = 239
        Me.Label55.Text = "b. 술을 자주 마시는지 여부"
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label54.Location = New System.Drawing.Point(-3, 3)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(161, 14)
        Me.Label54.TabIndex = 238
        Me.Label54.Text = "a. 담배를 피우는지 여부"
        'pnlA14
        Me.PanelA14.BackColor = System.Drawing.Color.Transparent
        Me.PanelA14.Controls.Add(Me.A14gPanel)
        Me.PanelA14.Controls.Add(Me.A14fPanel)
        Me.PanelA14.Controls.Add(Me.A14ePanel)
        Me.PanelA14.Controls.Add(Me.A14dPanel)
        Me.PanelA14.Controls.Add(Me.A14cPanel)
        Me.PanelA14.Controls.Add(Me.A14bPanel)
        Me.PanelA14.Controls.Add(Me.Label62)
        Me.PanelA14.Controls.Add(Me.Label63)
        Me.PanelA14.Controls.Add(Me.Label60)
        Me.PanelA14.Controls.Add(Me.Label61)
        Me.PanelA14.Controls.Add(Me.Label59)
        Me.PanelA14.Controls.Add(Me.Label58)
        Me.PanelA14.Controls.Add(Me.chkA14_a)
        Me.PanelA14.Location = New System.Drawing.Point(22, 454)
        Me.PanelA14.Name = "pnlA14"
        Me.PanelA14.Size = New System.Drawing.Size(777, 142)
        Me.PanelA14.TabIndex = 11
        'pnlA14g
        Me.A14gPanel.BackColor = System.Drawing.Color.White
        Me.A14gPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A14gPanel.Controls.Add(Me.optA14g_0)
        Me.A14gPanel.Controls.Add(Me.optA14g_1)
        Me.A14gPanel.Location = New System.Drawing.Point(534, 119)
        Me.A14gPanel.Name = "pnlA14g"
        Me.A14gPanel.Size = New System.Drawing.Size(153, 21)
        Me.A14gPanel.TabIndex = 252
        'optA14g_0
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
        'optA14g_1
        Me.optA14g_1.AutoSize = True
        Me.optA14g_1.BackColor = System.Drawing.Color.Transparent
        Me.optA14g_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14g_1.Location = New System.Drawing.Point(92, 0)
        Me.optA14g_1.Name = "optA14g_1"
        Me.optA14g_1.Size = New System.Drawing.Size(57, 18)
        Me.optA14g_1.TabIndex = 6
        Me.optA14g_1.Text = "1. 예"
        Me.optA14g_1.UseVisualStyleBackColor = False
        'pnlA14f
        Me.A14fPanel.BackColor = System.Drawing.Color.White
        Me.A14fPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A14fPanel.Controls.Add(Me.optA14f_0)
        Me.A14fPanel.Controls.Add(Me.optA14f_1)
        Me.A14fPanel.Location = New System.Drawing.Point(534, 99)
        Me.A14fPanel.Name = "pnlA14f"
        Me.A14fPanel.Size = New System.Drawing.Size(153, 21)
        Me.A14fPanel.TabIndex = 251
        'optA14f_0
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
        'optA14f_1
        Me.optA14f_1.AutoSize = True
        Me.optA14f_1.BackColor = System.Drawing.Color.Transparent
        Me.optA14f_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14f_1.Location = New System.Drawing.Point(92, 0)
        Me.optA14f_1.Name = "optA14f_1"
        Me.optA14f_1.Size = New System.Drawing.Size(57, 18)
        Me.optA14f_1.TabIndex = 6
        Me.optA14f_1.Text = "1. 예"
        Me.optA14f_1.UseVisualStyleBackColor = False
        'pnlA14e
        Me.A14ePanel.BackColor = System.Drawing.Color.White
        Me.A14ePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A14ePanel.Controls.Add(Me.Panel11)
        Me.A14ePanel.Controls.Add(Me.RadioButton15)
        Me.A14ePanel.Controls.Add(Me.RadioButton16)
        Me.A14ePanel.Location = New System.Drawing.Point(534, 79)
        Me.A14ePanel.Name = "pnlA14e"
        Me.A14ePanel.Size = New System.Drawing.Size(153, 21)
        Me.A14ePanel.TabIndex = 250
        'Panel11
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.optA14e_0)
        Me.Panel11.Controls.Add(Me.optA14e_1)
        Me.Panel11.Location = New System.Drawing.Point(-1, -1)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(153, 21)
        Me.Panel11.TabIndex = 8
        'optA14e_0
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
        'optA14e_1
        Me.optA14e_1.AutoSize = True
        Me.optA14e_1.BackColor = System.Drawing.Color.Transparent
        Me.optA14e_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14e_1.Location = New System.Drawing.Point(92, 0)
        Me.optA14e_1.Name = "optA14e_1"
        Me.optA14e_1.Size = New System.Drawing.Size(57, 18)
        Me.optA14e_1.TabIndex = 6
        Me.optA14e_1.Text = "1. 예"
        Me.optA14e_1.UseVisualStyleBackColor = False
        'RadioButton15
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
        'RadioButton16
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton16.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.RadioButton16.Location = New System.Drawing.Point(92, 0)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(57, 18)
        Me.RadioButton16.TabIndex = 6
        Me.RadioButton16.Text = "1. 예"
        Me.RadioButton16.UseVisualStyleBackColor = False
        'pnlA14d
        Me.A14dPanel.BackColor = System.Drawing.Color.White
        Me.A14dPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A14dPanel.Controls.Add(Me.optA14d_0)
        Me.A14dPanel.Controls.Add(Me.optA14d_1)
        Me.A14dPanel.Location = New System.Drawing.Point(534, 59)
        Me.A14dPanel.Name = "pnlA14d"
        Me.A14dPanel.Size = New System.Drawing.Size(153, 21)
        Me.A14dPanel.TabIndex = 249
        'optA14d_0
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
        'optA14d_1
        Me.optA14d_1.AutoSize = True
        Me.optA14d_1.BackColor = System.Drawing.Color.Transparent
        Me.optA14d_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14d_1.Location = New System.Drawing.Point(92, 0)
        Me.optA14d_1.Name = "optA14d_1"
        Me.optA14d_1.Size = New System.Drawing.Size(57, 18)
        Me.optA14d_1.TabIndex = 6
        Me.optA14d_1.Text = "1. 예"
        Me.optA14d_1.UseVisualStyleBackColor = False
        'pnlA14c
        Me.A14cPanel.BackColor = System.Drawing.Color.White
        Me.A14cPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A14cPanel.Controls.Add(Me.optA14c_0)
        Me.A14cPanel.Controls.Add(Me.optA14c_1)
        Me.A14cPanel.Location = New System.Drawing.Point(534, 39)
        Me.A14cPanel.Name = "pnlA14c"
        Me.A14cPanel.Size = New System.Drawing.Size(153, 21)
        Me.A14cPanel.TabIndex = 248
        'optA14c_0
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
        'optA14c_1
        Me.optA14c_1.AutoSize = True
        Me.optA14c_1.BackColor = System.Drawing.Color.Transparent
        Me.optA14c_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14c_1.Location = New System.Drawing.Point(92, 0)
        Me.optA14c_1.Name = "optA14c_1"
        Me.optA14c_1.Size = New System.Drawing.Size(57, 18)
        Me.optA14c_1.TabIndex = 6
        Me.optA14c_1.Text = "1. 예"
        Me.optA14c_1.UseVisualStyleBackColor = False
        'pnlA14b
        Me.A14bPanel.BackColor = System.Drawing.Color.White
        Me.A14bPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A14bPanel.Controls.Add(Me.Panel3)
        Me.A14bPanel.Controls.Add(Me.RadioButton1)
        Me.A14bPanel.Controls.Add(Me.RadioButton2)
        Me.A14bPanel.Location = New System.Drawing.Point(534, 19)
        Me.A14bPanel.Name = "pnlA14b"
        Me.A14bPanel.Size = New System.Drawing.Size(153, 21)
        Me.A14bPanel.TabIndex = 247
        'Panel3
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
End Namespace
