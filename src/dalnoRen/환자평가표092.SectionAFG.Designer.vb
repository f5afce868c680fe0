Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    'Windows Form 디자이너에 필요합니다.
    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'optA12a_4
        '
        Me.optA12a_4.Location = New System.Drawing.Point(247, 3)
        Me.optA12a_4.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA12a_4.Name = "optA12a_4"
        Me.optA12a_4.Size = New System.Drawing.Size(98, 18)
        Me.optA12a_4.TabIndex = 6
        Me.optA12a_4.TabStop = True
        Me.optA12a_4.Text = "4. 4~5등급"
        Me.optA12a_4.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(19, 351)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 14)
        Me.Label1.TabIndex = 148
        Me.Label1.Text = "a. 등급"
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX3.ForeColor = System.Drawing.Color.Black
        Me.LabelX3.Location = New System.Drawing.Point(14, 277)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(385, 19)
        Me.LabelX3.TabIndex = 147
        Me.LabelX3.Text = "11. 장기요양등급 및 신청(평가구분이 `입원시`인 경우만 기재)"
        '
        'SectionA8Panel
        '
        Me.SectionA8Panel.BackColor = System.Drawing.Color.White
        Me.SectionA8Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SectionA8Panel.Controls.Add(Me.optA8_1)
        Me.SectionA8Panel.Controls.Add(Me.optA8_2)
        Me.SectionA8Panel.Controls.Add(Me.optA8_6)
        Me.SectionA8Panel.Controls.Add(Me.optA8_3)
        Me.SectionA8Panel.Controls.Add(Me.optA8_5)
        Me.SectionA8Panel.Controls.Add(Me.optA8_4)
        Me.SectionA8Panel.Enabled = False
        Me.SectionA8Panel.Location = New System.Drawing.Point(22, 151)
        Me.SectionA8Panel.Name = "pnlA8"
        Me.SectionA8Panel.Size = New System.Drawing.Size(648, 25)
        Me.SectionA8Panel.TabIndex = 3
        '
        'optA8_1
        '
        Me.optA8_1.AutoSize = True
        Me.optA8_1.BackColor = System.Drawing.Color.Transparent
        Me.optA8_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA8_1.Location = New System.Drawing.Point(4, 3)
        Me.optA8_1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA8_1.Name = "optA8_1"
        Me.optA8_1.Size = New System.Drawing.Size(71, 18)
        Me.optA8_1.TabIndex = 3
        Me.optA8_1.TabStop = True
        Me.optA8_1.Text = "1. 무학"
        Me.optA8_1.UseVisualStyleBackColor = False
        '
        'optA8_2
        '
        Me.optA8_2.AutoSize = True
        Me.optA8_2.BackColor = System.Drawing.Color.Transparent
        Me.optA8_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA8_2.Location = New System.Drawing.Point(77, 3)
        Me.optA8_2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA8_2.Name = "optA8_2"
        Me.optA8_2.Size = New System.Drawing.Size(97, 18)
        Me.optA8_2.TabIndex = 4
        Me.optA8_2.TabStop = True
        Me.optA8_2.Text = "2. 초졸(퇴)"
        Me.optA8_2.UseVisualStyleBackColor = False
        '
        'optA8_6
        '
        Me.optA8_6.AutoSize = True
        Me.optA8_6.BackColor = System.Drawing.Color.Transparent
        Me.optA8_6.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA8_6.Location = New System.Drawing.Point(496, 3)
        Me.optA8_6.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA8_6.Name = "optA8_6"
        Me.optA8_6.Size = New System.Drawing.Size(99, 18)
        Me.optA8_6.TabIndex = 8
        Me.optA8_6.TabStop = True
        Me.optA8_6.Text = "6. 확인불가"
        Me.optA8_6.UseVisualStyleBackColor = False
        '
        'optA8_3
        '
        Me.optA8_3.AutoSize = True
        Me.optA8_3.BackColor = System.Drawing.Color.Transparent
        Me.optA8_3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA8_3.Location = New System.Drawing.Point(176, 3)
        Me.optA8_3.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA8_3.Name = "optA8_3"
        Me.optA8_3.Size = New System.Drawing.Size(92, 18)
        Me.optA8_3.TabIndex = 5
        Me.optA8_3.TabStop = True
        Me.optA8_3.Text = "3.중졸(퇴)"
        Me.optA8_3.UseVisualStyleBackColor = False
        '
        'optA8_5
        '
        Me.optA8_5.AutoSize = True
        Me.optA8_5.BackColor = System.Drawing.Color.Transparent
        Me.optA8_5.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA8_5.Location = New System.Drawing.Point(369, 3)
        Me.optA8_5.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA8_5.Name = "optA8_5"
        Me.optA8_5.Size = New System.Drawing.Size(125, 18)
        Me.optA8_5.TabIndex = 7
        Me.optA8_5.TabStop = True
        Me.optA8_5.Text = "5. 대졸(퇴)이상"
        Me.optA8_5.UseVisualStyleBackColor = False
        '
        'optA8_4
        '
        Me.optA8_4.AutoSize = True
        Me.optA8_4.BackColor = System.Drawing.Color.Transparent
        Me.optA8_4.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA8_4.Location = New System.Drawing.Point(270, 3)
        Me.optA8_4.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA8_4.Name = "optA8_4"
        Me.optA8_4.Size = New System.Drawing.Size(97, 18)
        Me.optA8_4.TabIndex = 6
        Me.optA8_4.TabStop = True
        Me.optA8_4.Text = "4. 고졸(퇴)"
        Me.optA8_4.UseVisualStyleBackColor = False
        '
        'SectionA7Panel
        '
        Me.SectionA7Panel.BackColor = System.Drawing.Color.White
        Me.SectionA7Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SectionA7Panel.Controls.Add(Me.optA7_1)
        Me.SectionA7Panel.Controls.Add(Me.optA7_2)
        Me.SectionA7Panel.Controls.Add(Me.optA7_7)
        Me.SectionA7Panel.Controls.Add(Me.optA7_3)
        Me.SectionA7Panel.Controls.Add(Me.optA7_6)
        Me.SectionA7Panel.Controls.Add(Me.optA7_4)
        Me.SectionA7Panel.Controls.Add(Me.optA7_5)
        Me.SectionA7Panel.Location = New System.Drawing.Point(22, 67)
        Me.SectionA7Panel.Name = "pnlA7"
        Me.SectionA7Panel.Size = New System.Drawing.Size(648, 65)
        Me.SectionA7Panel.TabIndex = 2
        '
        'optA7_1
        '
        Me.optA7_1.AutoSize = True
        Me.optA7_1.BackColor = System.Drawing.Color.Transparent
        Me.optA7_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA7_1.Location = New System.Drawing.Point(4, 1)
        Me.optA7_1.Margin = New System.Windows.Forms.Padding(1)
        Me.optA7_1.Name = "optA7_1"
        Me.optA7_1.Size = New System.Drawing.Size(441, 18)
        Me.optA7_1.TabIndex = 3
        Me.optA7_1.TabStop = True
        Me.optA7_1.Text = "1. 집에 거주(재가장기요양서비스/가정간호/방문간호를 받으면서)"
        Me.optA7_1.UseVisualStyleBackColor = False
        '
        'optA7_2
        '
        Me.optA7_2.AutoSize = True
        Me.optA7_2.BackColor = System.Drawing.Color.Transparent
        Me.optA7_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA7_2.Location = New System.Drawing.Point(4, 21)
        Me.optA7_2.Margin = New System.Windows.Forms.Padding(1)
        Me.optA7_2.Name = "optA7_2"
        Me.optA7_2.Size = New System.Drawing.Size(474, 18)
        Me.optA7_2.TabIndex = 4
        Me.optA7_2.TabStop = True
        Me.optA7_2.Text = "2. 집에 거주(재가장기요양서비스/가정간호/방문간호를 받지 않으면서)"
        Me.optA7_2.UseVisualStyleBackColor = False
        '
        'optA7_7
        '
        Me.optA7_7.AutoSize = True
        Me.optA7_7.BackColor = System.Drawing.Color.Transparent
        Me.optA7_7.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA7_7.Location = New System.Drawing.Point(534, 41)
        Me.optA7_7.Name = "optA7_7"
        Me.optA7_7.Size = New System.Drawing.Size(71, 18)
        Me.optA7_7.TabIndex = 9
        Me.optA7_7.TabStop = True
        Me.optA7_7.Text = "7. 기타"
        Me.optA7_7.UseVisualStyleBackColor = False
        '
        'optA7_3
        '
        Me.optA7_3.AutoSize = True
        Me.optA7_3.BackColor = System.Drawing.Color.Transparent
        Me.optA7_3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA7_3.Location = New System.Drawing.Point(4, 41)
        Me.optA7_3.Margin = New System.Windows.Forms.Padding(1)
        Me.optA7_3.Name = "optA7_3"
        Me.optA7_3.Size = New System.Drawing.Size(147, 18)
        Me.optA7_3.TabIndex = 5
        Me.optA7_3.TabStop = True
        Me.optA7_3.Text = "3. 요양시설/그룹홈"
        Me.optA7_3.UseVisualStyleBackColor = False
        '
        'optA7_6
        '
        Me.optA7_6.AutoSize = True
        Me.optA7_6.BackColor = System.Drawing.Color.Transparent
        Me.optA7_6.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA7_6.Location = New System.Drawing.Point(369, 41)
        Me.optA7_6.Margin = New System.Windows.Forms.Padding(1)
        Me.optA7_6.Name = "optA7_6"
        Me.optA7_6.Size = New System.Drawing.Size(161, 18)
        Me.optA7_6.TabIndex = 8
        Me.optA7_6.TabStop = True
        Me.optA7_6.Text = "6. 정신병원/정신시설"
        Me.optA7_6.UseVisualStyleBackColor = False
        '
        'optA7_4
        '
        Me.optA7_4.AutoSize = True
        Me.optA7_4.BackColor = System.Drawing.Color.Transparent
        Me.optA7_4.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA7_4.Location = New System.Drawing.Point(153, 41)
        Me.optA7_4.Margin = New System.Windows.Forms.Padding(1)
        Me.optA7_4.Name = "optA7_4"
        Me.optA7_4.Size = New System.Drawing.Size(113, 18)
        Me.optA7_4.TabIndex = 6
        Me.optA7_4.TabStop = True
        Me.optA7_4.Text = "4. 급성기병원"
        Me.optA7_4.UseVisualStyleBackColor = False
        '
        'optA7_5
        '
        Me.optA7_5.AutoSize = True
        Me.optA7_5.BackColor = System.Drawing.Color.Transparent
        Me.optA7_5.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA7_5.Location = New System.Drawing.Point(268, 41)
        Me.optA7_5.Margin = New System.Windows.Forms.Padding(1)
        Me.optA7_5.Name = "optA7_5"
        Me.optA7_5.Size = New System.Drawing.Size(99, 18)
        Me.optA7_5.TabIndex = 7
        Me.optA7_5.TabStop = True
        Me.optA7_5.Text = "5. 요양병원"
        Me.optA7_5.UseVisualStyleBackColor = False
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(14, 211)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(335, 19)
        Me.LabelX2.TabIndex = 132
        Me.LabelX2.Text = "10. 건강생활습관(평가구분이 `입원시`인 경우만 기재)"
        '
        'A5Panel
        '
        Me.A5Panel.BackColor = System.Drawing.Color.Transparent
        Me.A5Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A5Panel.Controls.Add(Me.optA5_3)
        Me.A5Panel.Controls.Add(Me.optA5_1)
        Me.A5Panel.Controls.Add(Me.optA5_2)
        Me.A5Panel.Location = New System.Drawing.Point(98, 19)
        Me.A5Panel.Name = "pnlA5"
        Me.A5Panel.Size = New System.Drawing.Size(351, 25)
        Me.A5Panel.TabIndex = 1
        '
        'optA5_3
        '
        Me.optA5_3.AutoSize = True
        Me.optA5_3.BackColor = System.Drawing.Color.Transparent
        Me.optA5_3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA5_3.Location = New System.Drawing.Point(177, 3)
        Me.optA5_3.Name = "optA5_3"
        Me.optA5_3.Size = New System.Drawing.Size(175, 18)
        Me.optA5_3.TabIndex = 5
        Me.optA5_3.Text = "이전 환자평가표를 적용"
        Me.optA5_3.UseVisualStyleBackColor = False
        '
        'optA5_1
        '
        Me.optA5_1.AutoSize = True
        Me.optA5_1.BackColor = System.Drawing.Color.Transparent
        Me.optA5_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA5_1.Location = New System.Drawing.Point(3, 3)
        Me.optA5_1.Name = "optA5_1"
        Me.optA5_1.Size = New System.Drawing.Size(67, 18)
        Me.optA5_1.TabIndex = 3
        Me.optA5_1.Text = "입원시"
        Me.optA5_1.UseVisualStyleBackColor = False
        '
        'optA5_2
        '
        Me.optA5_2.AutoSize = True
        Me.optA5_2.BackColor = System.Drawing.Color.Transparent
        Me.optA5_2.Checked = True
        Me.optA5_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA5_2.Location = New System.Drawing.Point(76, 3)
        Me.optA5_2.Name = "optA5_2"
        Me.optA5_2.Size = New System.Drawing.Size(95, 18)
        Me.optA5_2.TabIndex = 4
        Me.optA5_2.TabStop = True
        Me.optA5_2.Text = "계속입원중"
        Me.optA5_2.UseVisualStyleBackColor = False
        '
        'LabelX22
        '
        Me.LabelX22.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        '
        '
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX22.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX22.FontBold = True
        Me.LabelX22.ForeColor = System.Drawing.Color.Blue
        Me.LabelX22.Location = New System.Drawing.Point(1, 1)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(902, 16)
        Me.LabelX22.TabIndex = 100
        Me.LabelX22.Text = "  A. 일 반 사 항"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(100, 181)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(262, 24)
        Me.LabelX1.TabIndex = 120
        Me.LabelX1.Text = "( 수축기:          이완기:          )mmHg"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'picNurseSign
        '
        Me.picNurseSign.BackColor = System.Drawing.Color.White
        Me.picNurseSign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picNurseSign.Location = New System.Drawing.Point(656, 643)
        Me.picNurseSign.Name = "picNurseSign"
        Me.picNurseSign.Size = New System.Drawing.Size(70, 70)
        Me.picNurseSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picNurseSign.TabIndex = 119
        Me.picNurseSign.TabStop = False
        Me.picNurseSign.Visible = False
        '
        'txtNurse
        '
        '
        '
        '
        Me.txtNurse.Border.Class = "TextBoxBorder"
        Me.txtNurse.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNurse.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNurse.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtNurse.Location = New System.Drawing.Point(656, 619)
        Me.txtNurse.Name = "txtNurse"
        Me.txtNurse.PreventEnterBeep = True
        Me.txtNurse.Size = New System.Drawing.Size(80, 22)
        Me.txtNurse.TabIndex = 12
        '
        'lblSign0
        '
        Me.lblSign0.AutoSize = True
        Me.lblSign0.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblSign0.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSign0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSign0.ForeColor = System.Drawing.Color.Blue
        Me.lblSign0.Location = New System.Drawing.Point(616, 644)
        Me.lblSign0.Name = "lblSign0"
        Me.lblSign0.Size = New System.Drawing.Size(34, 19)
        Me.lblSign0.TabIndex = 117
        Me.lblSign0.Text = "사인"
        Me.lblSign0.Visible = False
        '
        'LabelX42
        '
        Me.LabelX42.AutoSize = True
        Me.LabelX42.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX42.ForeColor = System.Drawing.Color.Blue
        Me.LabelX42.Location = New System.Drawing.Point(603, 622)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(47, 19)
        Me.LabelX42.TabIndex = 116
        Me.LabelX42.Text = "간호사"
        '
        'txtChamgo
        '
        Me.txtChamgo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtChamgo.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtChamgo.Location = New System.Drawing.Point(79, 619)
        Me.txtChamgo.Multiline = True
        Me.txtChamgo.Name = "txtChamgo"
        Me.txtChamgo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtChamgo.Size = New System.Drawing.Size(345, 94)
        Me.txtChamgo.TabIndex = 115
        '
        'LabelX41
        '
        Me.LabelX41.AutoSize = True
        Me.LabelX41.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX41.ForeColor = System.Drawing.Color.Black
        Me.LabelX41.Location = New System.Drawing.Point(38, 623)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(34, 19)
        Me.LabelX41.TabIndex = 114
        Me.LabelX41.Text = "메모"
        '
        'LabelX38
        '
        Me.LabelX38.AutoSize = True
        Me.LabelX38.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX38.ForeColor = System.Drawing.Color.Black
        Me.LabelX38.Location = New System.Drawing.Point(14, 599)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(61, 19)
        Me.LabelX38.TabIndex = 111
        Me.LabelX38.Text = "수가코드"
        '
        'LabelX35
        '
        Me.LabelX35.AutoSize = True
        Me.LabelX35.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX35.ForeColor = System.Drawing.Color.Black
        Me.LabelX35.Location = New System.Drawing.Point(14, 134)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(331, 19)
        Me.LabelX35.TabIndex = 105
        Me.LabelX35.Text = "8. 교육수준(5. 평가구분 중 입원 환자인 경우만 기재)"
        '
        'LabelX34
        '
        Me.LabelX34.AutoSize = True
        Me.LabelX34.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX34.ForeColor = System.Drawing.Color.Black
        Me.LabelX34.Location = New System.Drawing.Point(14, 50)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(385, 19)
        Me.LabelX34.TabIndex = 103
        Me.LabelX34.Text = "7. 입원 직전 있던 곳(5. 평가구분 중 입원 환자인 경우만 기재)"
        '
        'LabelX33
        '
        Me.LabelX33.AutoSize = True
        Me.LabelX33.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX33.ForeColor = System.Drawing.Color.Black
        Me.LabelX33.Location = New System.Drawing.Point(14, 23)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(78, 19)
        Me.LabelX33.TabIndex = 101
        Me.LabelX33.Text = "5. 평가구분"
        '
        'tabiA
        '
        Me.tabiA.AttachedControl = Me.pnlMain_A
        Me.tabiA.Name = "tabiA"
        Me.tabiA.Text = "A.일반"
        '
        'pnlMain_FG
        '
        Me.pnlMain_FG.AutoScroll = True
        Me.pnlMain_FG.Controls.Add(Me.btnG2)
        Me.pnlMain_FG.Controls.Add(Me.ltxtNextYmd_HbA1c)
        Me.pnlMain_FG.Controls.Add(Me.btnG3a)
        Me.pnlMain_FG.Controls.Add(Me.FormTwoCheckG)
        Me.pnlMain_FG.Controls.Add(Me.FormTwoCheckE)
        Me.pnlMain_FG.Controls.Add(Me.Panel19)
        Me.pnlMain_FG.Controls.Add(Me.G1aIntegerInput)
        Me.pnlMain_FG.Controls.Add(Me.G2c2Panel)
        Me.pnlMain_FG.Controls.Add(Me.G2c1Panel)
        Me.pnlMain_FG.Controls.Add(Me.Label69)
        Me.pnlMain_FG.Controls.Add(Me.Label68)
        Me.pnlMain_FG.Controls.Add(Me.Label67)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckT)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckH)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckR)
        Me.pnlMain_FG.Controls.Add(Me.txtF1a2b_1)
        Me.pnlMain_FG.Controls.Add(Me.LabelX28)
        Me.pnlMain_FG.Controls.Add(Me.btnG3b)
        Me.pnlMain_FG.Controls.Add(Me.pnlF1a1a)
        Me.pnlMain_FG.Controls.Add(Me.Panel23)
        Me.pnlMain_FG.Controls.Add(Me.pnlF1a2a)
        Me.pnlMain_FG.Controls.Add(Me.Label36)
        Me.pnlMain_FG.Controls.Add(Me.Label48)
        Me.pnlMain_FG.Controls.Add(Me.btnG1a_1)
        Me.pnlMain_FG.Controls.Add(Me.LabelX68)
        Me.pnlMain_FG.Controls.Add(Me.Label32)
        Me.pnlMain_FG.Controls.Add(Me.btnF1a2a)
        Me.pnlMain_FG.Controls.Add(Me.Label30)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckU)
        Me.pnlMain_FG.Controls.Add(Me.Label26)
        Me.pnlMain_FG.Controls.Add(Me.Label45)
        Me.pnlMain_FG.Controls.Add(Me.Label25)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckV)
        Me.pnlMain_FG.Controls.Add(Me.Label24)
        Me.pnlMain_FG.Controls.Add(Me.Label44)
        Me.pnlMain_FG.Controls.Add(Me.btnG2b)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckW)
        Me.pnlMain_FG.Controls.Add(Me.txtG2b_3)
        Me.pnlMain_FG.Controls.Add(Me.btnF1a1b_2)
        Me.pnlMain_FG.Controls.Add(Me.txtG2b_2)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckS)
        Me.pnlMain_FG.Controls.Add(Me.txtG2b_1)
        Me.pnlMain_FG.Controls.Add(Me.btnF1a1b_1)
        Me.pnlMain_FG.Controls.Add(Me.txtG1a_1)
        Me.pnlMain_FG.Controls.Add(Me.LabelX77)
        Me.pnlMain_FG.Controls.Add(Me.Panel24)
        Me.pnlMain_FG.Controls.Add(Me.Label31)
        Me.pnlMain_FG.Controls.Add(Me.Label29)
        Me.pnlMain_FG.Controls.Add(Me.txtF1a1b_2)
        Me.pnlMain_FG.Controls.Add(Me.Label28)
        Me.pnlMain_FG.Controls.Add(Me.FormTwoCheckA)
        Me.pnlMain_FG.Controls.Add(Me.Label27)
        Me.pnlMain_FG.Controls.Add(Me.txtF1a1b_1)
        Me.pnlMain_FG.Controls.Add(Me.Label23)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckQ)
        Me.pnlMain_FG.Controls.Add(Me.Panel21)
        Me.pnlMain_FG.Controls.Add(Me.CheckF1_ab)
        Me.pnlMain_FG.Controls.Add(Me.Label22)
        Me.pnlMain_FG.Controls.Add(Me.FormTwoCheckB)
        Me.pnlMain_FG.Controls.Add(Me.CheckG1_f)
        Me.pnlMain_FG.Controls.Add(Me.chkF1_aa)
        Me.pnlMain_FG.Controls.Add(Me.chkG1_e)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckP)
        Me.pnlMain_FG.Controls.Add(Me.pnlG1a_2)
        Me.pnlMain_FG.Controls.Add(Me.chkF1_z)
        Me.pnlMain_FG.Controls.Add(Me.Label21)
        Me.pnlMain_FG.Controls.Add(Me.FormTwoCheckC)
        Me.pnlMain_FG.Controls.Add(Me.LabelX78)
        Me.pnlMain_FG.Controls.Add(Me.CheckG1A)
        Me.pnlMain_FG.Controls.Add(Me.LabelX27)
        Me.pnlMain_FG.Controls.Add(Me.LabelX83)
        Me.pnlMain_FG.Controls.Add(Me.chkF1_y)
        Me.pnlMain_FG.Controls.Add(Me.GroupOneCheckB)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckO)
        Me.pnlMain_FG.Controls.Add(Me.GroupOneCheckC)
        Me.pnlMain_FG.Controls.Add(Me.chkF1_x)
        Me.pnlMain_FG.Controls.Add(Me.GroupOneCheckD)
        Me.pnlMain_FG.Controls.Add(Me.FormTwoCheckD)
        Me.pnlMain_FG.Controls.Add(Me.Label17)
        Me.pnlMain_FG.Controls.Add(Me.LabelX79)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckN)
        Me.pnlMain_FG.Controls.Add(Me.LabelX80)
        Me.pnlMain_FG.Controls.Add(Me.Label19)
        Me.pnlMain_FG.Controls.Add(Me.Label18)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckM)
        Me.pnlMain_FG.Controls.Add(Me.Label16)
        Me.pnlMain_FG.Controls.Add(Me.FormTwoCheckF)
        Me.pnlMain_FG.Controls.Add(Me.Label15)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckL)
        Me.pnlMain_FG.Controls.Add(Me.chkF1_a)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckK)
        Me.pnlMain_FG.Controls.Add(Me.SectionF1DateInput2)
        Me.pnlMain_FG.Controls.Add(Me.CheckF2_h)
        Me.pnlMain_FG.Controls.Add(Me.chkF1_b)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckJ)
        Me.pnlMain_FG.Controls.Add(Me.chkF1_c)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckI)
        Me.pnlMain_FG.Controls.Add(Me.chkF1_d)
        Me.pnlMain_FG.Controls.Add(Me.chkF1_e)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckG)
        Me.pnlMain_FG.Controls.Add(Me.FormOneCheckF)
        Me.pnlMain_FG.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMain_FG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain_FG.Location = New System.Drawing.Point(0, 26)
        Me.pnlMain_FG.Name = "pnlMain_FG"
        Me.pnlMain_FG.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMain_FG.Size = New System.Drawing.Size(904, 774)
        '
        '
        '
        Me.pnlMain_FG.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlMain_FG.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlMain_FG.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pnlMain_FG.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnlMain_FG.Style.GradientAngle = 90
        Me.pnlMain_FG.TabIndex = 13
        Me.pnlMain_FG.TabItem = Me.tabiFG
        '
        'btnG2
        '
        Me.btnG2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnG2.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnG2.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.btnG2.Location = New System.Drawing.Point(72, 497)
        Me.btnG2.Name = "btnG2"
        Me.btnG2.Size = New System.Drawing.Size(25, 20)
        Me.btnG2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnG2.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        Me.btnG2.SymbolSize = 13.0!
        Me.btnG2.TabIndex = 258
        Me.btnG2.TabStop = False
        Me.btnG2.Tag = "Select"
        Me.btnG2.TextColor = System.Drawing.Color.White
        '
        'ltxtNextYmd_HbA1c
        '
        Me.ltxtNextYmd_HbA1c.BackColor = System.Drawing.Color.Transparent
        Me.ltxtNextYmd_HbA1c.LabelBackColor = System.Drawing.Color.Transparent
        Me.ltxtNextYmd_HbA1c.LabelFont = New System.Drawing.Font("굴림", 10.0!)
        Me.ltxtNextYmd_HbA1c.LabelForeColor = System.Drawing.SystemColors.ControlText
        Me.ltxtNextYmd_HbA1c.LabelText = "다음검사일"
        Me.ltxtNextYmd_HbA1c.LabelWidth = 75
        Me.ltxtNextYmd_HbA1c.Location = New System.Drawing.Point(587, 124)
        Me.ltxtNextYmd_HbA1c.MaximumSize = New System.Drawing.Size(999, 24)
        Me.ltxtNextYmd_HbA1c.MinimumSize = New System.Drawing.Size(20, 24)
        Me.ltxtNextYmd_HbA1c.Name = "ltxtNextYmd_HbA1c"
        Me.ltxtNextYmd_HbA1c.ReadOnly = True
        Me.ltxtNextYmd_HbA1c.Size = New System.Drawing.Size(169, 24)
        Me.ltxtNextYmd_HbA1c.TabIndex = 257
        Me.ltxtNextYmd_HbA1c.TextBackColor = System.Drawing.SystemColors.Window
        Me.ltxtNextYmd_HbA1c.TextFont = New System.Drawing.Font("굴림", 10.0!)
        Me.ltxtNextYmd_HbA1c.TextForeColor = System.Drawing.Color.Green
        '
        'btnG3a
        '
        Me.btnG3a.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnG3a.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnG3a.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.btnG3a.Location = New System.Drawing.Point(431, 627)
        Me.btnG3a.Name = "btnG3a"
        Me.btnG3a.Size = New System.Drawing.Size(25, 23)
        Me.btnG3a.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnG3a.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        Me.btnG3a.SymbolSize = 13.0!
        Me.btnG3a.TabIndex = 244
        Me.btnG3a.TabStop = False
        Me.btnG3a.Tag = "Select"
        Me.btnG3a.TextColor = System.Drawing.Color.White
        '
        'FormTwoCheckG
        '
        Me.FormTwoCheckG.AutoSize = True
        Me.FormTwoCheckG.BackColor = System.Drawing.Color.Transparent
        Me.FormTwoCheckG.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormTwoCheckG.Location = New System.Drawing.Point(348, 358)
        Me.FormTwoCheckG.Name = "chkF2_g"
        Me.FormTwoCheckG.Size = New System.Drawing.Size(284, 17)
        Me.FormTwoCheckG.TabIndex = 41
        Me.FormTwoCheckG.Text = "g. 상세불명의 단백질-에너지 영양실조(E46)"
        Me.FormTwoCheckG.UseVisualStyleBackColor = False
        '
        'FormTwoCheckE
        '
        Me.FormTwoCheckE.AutoSize = True
        Me.FormTwoCheckE.BackColor = System.Drawing.Color.Transparent
        Me.FormTwoCheckE.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormTwoCheckE.Location = New System.Drawing.Point(348, 339)
        Me.FormTwoCheckE.Name = "chkF2_e"
        Me.FormTwoCheckE.Size = New System.Drawing.Size(318, 17)
        Me.FormTwoCheckE.TabIndex = 39
        Me.FormTwoCheckE.Text = "e. 중등도 및 경도의 단백질-에너지 영양실조(E44)"
        Me.FormTwoCheckE.UseVisualStyleBackColor = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.optG3a_2)
        Me.Panel19.Controls.Add(Me.optG3a_0)
        Me.Panel19.Controls.Add(Me.optG3a_1)
        Me.Panel19.Location = New System.Drawing.Point(459, 627)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(254, 22)
        Me.Panel19.TabIndex = 57
        '
        'optG3a_2
        '
        Me.optG3a_2.AutoSize = True
        Me.optG3a_2.BackColor = System.Drawing.Color.Transparent
        Me.optG3a_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG3a_2.Location = New System.Drawing.Point(148, 1)
        Me.optG3a_2.Name = "optG3a_2"
        Me.optG3a_2.Size = New System.Drawing.Size(99, 18)
        Me.optG3a_2.TabIndex = 5
        Me.optG3a_2.Text = "2. 확인불가"
        Me.optG3a_2.UseVisualStyleBackColor = False
        '
        'optG3a_0
        '
        Me.optG3a_0.AutoSize = True
        Me.optG3a_0.BackColor = System.Drawing.Color.Transparent
        Me.optG3a_0.Checked = True
        Me.optG3a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG3a_0.Location = New System.Drawing.Point(4, 1)
        Me.optG3a_0.Name = "optG3a_0"
        Me.optG3a_0.Size = New System.Drawing.Size(85, 18)
        Me.optG3a_0.TabIndex = 3
        Me.optG3a_0.TabStop = True
        Me.optG3a_0.Text = "0. 아니오"
        Me.optG3a_0.UseVisualStyleBackColor = False
        '
        'optG3a_1
        '
        Me.optG3a_1.AutoSize = True
        Me.optG3a_1.BackColor = System.Drawing.Color.Transparent
        Me.optG3a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG3a_1.Location = New System.Drawing.Point(90, 1)
        Me.optG3a_1.Name = "optG3a_1"
        Me.optG3a_1.Size = New System.Drawing.Size(57, 18)
        Me.optG3a_1.TabIndex = 4
        Me.optG3a_1.Text = "1. 예"
        Me.optG3a_1.UseVisualStyleBackColor = False
        '
        'G1aIntegerInput
        '
        '
        '
        '
        Me.G1aIntegerInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.G1aIntegerInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.G1aIntegerInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.G1aIntegerInput.Enabled = False
        Me.G1aIntegerInput.Location = New System.Drawing.Point(193, 458)
        Me.G1aIntegerInput.Name = "iiG1a_3"
        Me.G1aIntegerInput.ShowUpDown = True
        Me.G1aIntegerInput.Size = New System.Drawing.Size(41, 21)
        Me.G1aIntegerInput.TabIndex = 46
        '
        'G2c2Panel
        '
        Me.G2c2Panel.BackColor = System.Drawing.Color.White
        Me.G2c2Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G2c2Panel.Controls.Add(Me.optG2c2_1)
        Me.G2c2Panel.Controls.Add(Me.optG2c2_0)
        Me.G2c2Panel.Enabled = False
        Me.G2c2Panel.Location = New System.Drawing.Point(557, 604)
        Me.G2c2Panel.Name = "pnlG2c2"
        Me.G2c2Panel.Size = New System.Drawing.Size(153, 22)
        Me.G2c2Panel.TabIndex = 56
        '
        'optG2c2_1
        '
        Me.optG2c2_1.AutoSize = True
        Me.optG2c2_1.BackColor = System.Drawing.Color.Transparent
        Me.optG2c2_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG2c2_1.Location = New System.Drawing.Point(92, 1)
        Me.optG2c2_1.Name = "optG2c2_1"
        Me.optG2c2_1.Size = New System.Drawing.Size(57, 18)
        Me.optG2c2_1.TabIndex = 4
        Me.optG2c2_1.Text = "1. 예"
        Me.optG2c2_1.UseVisualStyleBackColor = False
        '
        'optG2c2_0
        '
        Me.optG2c2_0.AutoSize = True
        Me.optG2c2_0.BackColor = System.Drawing.Color.Transparent
        Me.optG2c2_0.Checked = True
        Me.optG2c2_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG2c2_0.Location = New System.Drawing.Point(3, 1)
        Me.optG2c2_0.Name = "optG2c2_0"
        Me.optG2c2_0.Size = New System.Drawing.Size(85, 18)
        Me.optG2c2_0.TabIndex = 3
        Me.optG2c2_0.TabStop = True
        Me.optG2c2_0.Text = "0. 아니오"
        Me.optG2c2_0.UseVisualStyleBackColor = False
        '
        'G2c1Panel
        '
        Me.G2c1Panel.BackColor = System.Drawing.Color.White
        Me.G2c1Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G2c1Panel.Controls.Add(Me.optG2c1_1)
        Me.G2c1Panel.Controls.Add(Me.optG2c1_0)
        Me.G2c1Panel.Enabled = False
        Me.G2c1Panel.Location = New System.Drawing.Point(271, 604)
        Me.G2c1Panel.Name = "pnlG2c1"
        Me.G2c1Panel.Size = New System.Drawing.Size(153, 22)
        Me.G2c1Panel.TabIndex = 56
        '
        'optG2c1_1
        '
        Me.optG2c1_1.AutoSize = True
        Me.optG2c1_1.BackColor = System.Drawing.Color.Transparent
        Me.optG2c1_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG2c1_1.Location = New System.Drawing.Point(92, 1)
        Me.optG2c1_1.Name = "optG2c1_1"
        Me.optG2c1_1.Size = New System.Drawing.Size(57, 18)
        Me.optG2c1_1.TabIndex = 4
        Me.optG2c1_1.Text = "1. 예"
        Me.optG2c1_1.UseVisualStyleBackColor = False
        '
        'optG2c1_0
        '
        Me.optG2c1_0.AutoSize = True
        Me.optG2c1_0.BackColor = System.Drawing.Color.Transparent
        Me.optG2c1_0.Checked = True
        Me.optG2c1_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG2c1_0.Location = New System.Drawing.Point(3, 1)
        Me.optG2c1_0.Name = "optG2c1_0"
        Me.optG2c1_0.Size = New System.Drawing.Size(85, 18)
        Me.optG2c1_0.TabIndex = 3
        Me.optG2c1_0.TabStop = True
        Me.optG2c1_0.Text = "0. 아니오"
        Me.optG2c1_0.UseVisualStyleBackColor = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label69.Location = New System.Drawing.Point(430, 609)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(121, 14)
        Me.Label69.TabIndex = 256
        Me.Label69.Text = "(2) 암성통증 치료"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label68.Location = New System.Drawing.Point(148, 609)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(121, 14)
        Me.Label68.TabIndex = 255
        Me.Label68.Text = "(1) 통증관련 치료"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label67.Location = New System.Drawing.Point(86, 461)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(92, 14)
        Me.Label67.TabIndex = 253
        Me.Label67.Text = "a-3 발열일수"
        '
        'FormOneCheckT
        '
        Me.FormOneCheckT.AutoSize = True
        Me.FormOneCheckT.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckT.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckT.Location = New System.Drawing.Point(423, 225)
        Me.FormOneCheckT.Name = "chkF1_t"
        Me.FormOneCheckT.Size = New System.Drawing.Size(289, 17)
        Me.FormOneCheckT.TabIndex = 26
        Me.FormOneCheckT.Text = "t. 중추 신경계통의 비정형바이러스 감염(A81)"
        Me.FormOneCheckT.UseVisualStyleBackColor = False
        '
        'FormOneCheckH
        '
        Me.FormOneCheckH.AutoSize = True
        Me.FormOneCheckH.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckH.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckH.Location = New System.Drawing.Point(696, 149)
        Me.FormOneCheckH.Name = "chkF1_h"
        Me.FormOneCheckH.Size = New System.Drawing.Size(94, 17)
        Me.FormOneCheckH.TabIndex = 14
        Me.FormOneCheckH.Text = "h. 뇌성마비"
        Me.FormOneCheckH.UseVisualStyleBackColor = False
        '
        'FormOneCheckR
        '
        Me.FormOneCheckR.AutoSize = True
        Me.FormOneCheckR.BackColor = System.Drawing.Color.Transparent
        Me.FormOneCheckR.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormOneCheckR.Location = New System.Drawing.Point(287, 206)
        Me.FormOneCheckR.Name = "chkF1_r"
        Me.FormOneCheckR.Size = New System.Drawing.Size(508, 17)
        Me.FormOneCheckR.TabIndex = 24
        Me.FormOneCheckR.Text = "r. 달리 분류된 질환에서의 일차적으로 중추신경계통에 영향을 주는 전신 위축(G13)"
        Me.FormOneCheckR.UseVisualStyleBackColor = False
        '
        'txtF1a2b_1
        '
        '
        '
        '
        Me.txtF1a2b_1.Border.Class = "TextBoxBorder"
        Me.txtF1a2b_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtF1a2b_1.Enabled = False
        Me.txtF1a2b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtF1a2b_1.ForeColor = System.Drawing.Color.Red
        Me.txtF1a2b_1.Location = New System.Drawing.Point(316, 124)
        Me.txtF1a2b_1.MaxLength = 3
        Me.txtF1a2b_1.Name = "txtF1a2b_1"
        Me.txtF1a2b_1.PreventEnterBeep = True
        Me.txtF1a2b_1.Size = New System.Drawing.Size(40, 22)
        Me.txtF1a2b_1.TabIndex = 6
        Me.txtF1a2b_1.Tag = ""
        Me.txtF1a2b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtF1a2b_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'LabelX28
        '
        Me.LabelX28.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        '
        '
        '
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX28.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX28.FontBold = True
        Me.LabelX28.ForeColor = System.Drawing.Color.Blue
        Me.LabelX28.Location = New System.Drawing.Point(1, 1)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(902, 16)
        Me.LabelX28.TabIndex = 167
        Me.LabelX28.Text = "  F. 질 병 진 단"
        '
        'btnG3b
        '
        Me.btnG3b.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnG3b.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnG3b.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.btnG3b.Location = New System.Drawing.Point(431, 653)
        Me.btnG3b.Name = "btnG3b"
        Me.btnG3b.Size = New System.Drawing.Size(25, 23)
        Me.btnG3b.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnG3b.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61442)
        Me.btnG3b.SymbolSize = 13.0!
        Me.btnG3b.TabIndex = 243
        Me.btnG3b.TabStop = False
        Me.btnG3b.Tag = "Select"
        Me.btnG3b.TextColor = System.Drawing.Color.White
        '
        'pnlF1a1a
        '
        Me.pnlF1a1a.BackColor = System.Drawing.Color.White
        Me.pnlF1a1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlF1a1a.Controls.Add(Me.optF1a1a_1)
        Me.pnlF1a1a.Controls.Add(Me.optF1a1a_0)
        Me.pnlF1a1a.Enabled = False
        Me.pnlF1a1a.Location = New System.Drawing.Point(354, 55)
        Me.pnlF1a1a.Name = "pnlF1a1a"
        Me.pnlF1a1a.Size = New System.Drawing.Size(153, 20)
        Me.pnlF1a1a.TabIndex = 2
        '
        'optF1a1a_1
        '
        Me.optF1a1a_1.AutoSize = True
        Me.optF1a1a_1.BackColor = System.Drawing.Color.Transparent
        Me.optF1a1a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optF1a1a_1.Location = New System.Drawing.Point(94, 0)
        Me.optF1a1a_1.Name = "optF1a1a_1"
        Me.optF1a1a_1.Size = New System.Drawing.Size(57, 18)
        Me.optF1a1a_1.TabIndex = 4
        Me.optF1a1a_1.Text = "1. 예"
        Me.optF1a1a_1.UseVisualStyleBackColor = False
        '
        'optF1a1a_0
        '
        Me.optF1a1a_0.AutoSize = True
        Me.optF1a1a_0.BackColor = System.Drawing.Color.Transparent
        Me.optF1a1a_0.Checked = True
        Me.optF1a1a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optF1a1a_0.Location = New System.Drawing.Point(3, 0)
        Me.optF1a1a_0.Name = "optF1a1a_0"
        Me.optF1a1a_0.Size = New System.Drawing.Size(85, 18)
        Me.optF1a1a_0.TabIndex = 3
        Me.optF1a1a_0.TabStop = True
        Me.optF1a1a_0.Text = "0. 아니오"
        Me.optF1a1a_0.UseVisualStyleBackColor = False
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.White
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.optG3b_2)
        Me.Panel23.Controls.Add(Me.optG3b_0)
        Me.Panel23.Controls.Add(Me.optG3b_1)
        Me.Panel23.Location = New System.Drawing.Point(459, 653)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(254, 22)
        Me.Panel23.TabIndex = 58
        '
        'optG3b_2
        '
        Me.optG3b_2.AutoSize = True
        Me.optG3b_2.BackColor = System.Drawing.Color.Transparent
        Me.optG3b_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG3b_2.Location = New System.Drawing.Point(147, 1)
        Me.optG3b_2.Name = "optG3b_2"
        Me.optG3b_2.Size = New System.Drawing.Size(99, 18)
        Me.optG3b_2.TabIndex = 5
        Me.optG3b_2.Text = "2. 확인불가"
        Me.optG3b_2.UseVisualStyleBackColor = False
        '
        'optG3b_0
        '
        Me.optG3b_0.AutoSize = True
        Me.optG3b_0.BackColor = System.Drawing.Color.Transparent
        Me.optG3b_0.Checked = True
        Me.optG3b_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG3b_0.Location = New System.Drawing.Point(3, 1)
        Me.optG3b_0.Name = "optG3b_0"
        Me.optG3b_0.Size = New System.Drawing.Size(85, 18)
        Me.optG3b_0.TabIndex = 3
        Me.optG3b_0.TabStop = True
        Me.optG3b_0.Text = "0. 아니오"
        Me.optG3b_0.UseVisualStyleBackColor = False
        '
        'optG3b_1
        '
        Me.optG3b_1.AutoSize = True
        Me.optG3b_1.BackColor = System.Drawing.Color.Transparent
        Me.optG3b_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG3b_1.Location = New System.Drawing.Point(89, 1)
        Me.optG3b_1.Name = "optG3b_1"
        Me.optG3b_1.Size = New System.Drawing.Size(57, 18)
        Me.optG3b_1.TabIndex = 4
        Me.optG3b_1.Text = "1. 예"
        Me.optG3b_1.UseVisualStyleBackColor = False
        '
        'pnlF1a2a
        '
        Me.pnlF1a2a.BackColor = System.Drawing.Color.White
        Me.pnlF1a2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlF1a2a.Controls.Add(Me.optF1a2a_1)
        Me.pnlF1a2a.Controls.Add(Me.optF1a2a_0)
        Me.pnlF1a2a.Enabled = False
        Me.pnlF1a2a.Location = New System.Drawing.Point(506, 100)
        Me.pnlF1a2a.Name = "pnlF1a2a"
        Me.pnlF1a2a.Size = New System.Drawing.Size(153, 22)
        Me.pnlF1a2a.TabIndex = 5
        '
        'optF1a2a_1
        '
        Me.optF1a2a_1.AutoSize = True
        Me.optF1a2a_1.BackColor = System.Drawing.Color.Transparent
        Me.optF1a2a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optF1a2a_1.Location = New System.Drawing.Point(92, 1)
        Me.optF1a2a_1.Name = "optF1a2a_1"
        Me.optF1a2a_1.Size = New System.Drawing.Size(57, 18)
        Me.optF1a2a_1.TabIndex = 4
        Me.optF1a2a_1.Text = "1. 예"
        Me.optF1a2a_1.UseVisualStyleBackColor = False
        '
        'optF1a2a_0
        '
        Me.optF1a2a_0.AutoSize = True
        Me.optF1a2a_0.BackColor = System.Drawing.Color.Transparent
        Me.optF1a2a_0.Checked = True
        Me.optF1a2a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optF1a2a_0.Location = New System.Drawing.Point(3, 1)
        Me.optF1a2a_0.Name = "optF1a2a_0"
        Me.optF1a2a_0.Size = New System.Drawing.Size(85, 18)
        Me.optF1a2a_0.TabIndex = 3
    End Sub

End Class
End Namespace
