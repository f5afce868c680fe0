Namespace dalnoRen
Partial Class 환자평가표091
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.LabelX5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(612, 19)
        Me.LabelX5.TabIndex = 161
        Me.LabelX5.Text = "13. 장기요양서비스 이용의향(평가구분이 `입원시, `장기요양등급 및 신청`이 '2', `4`인 경우만 기재)"
        '
        'pnlA11
        '
        Me.pnlA11.BackColor = System.Drawing.Color.White
        Me.pnlA11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA11.Controls.Add(Me.optA11_1)
        Me.pnlA11.Controls.Add(Me.optA11_2)
        Me.pnlA11.Controls.Add(Me.optA11_6)
        Me.pnlA11.Controls.Add(Me.optA11_3)
        Me.pnlA11.Controls.Add(Me.optA11_5)
        Me.pnlA11.Controls.Add(Me.optA11_4)
        Me.pnlA11.Enabled = False
        Me.pnlA11.Location = New System.Drawing.Point(22, 294)
        Me.pnlA11.Name = "pnlA11"
        Me.pnlA11.Size = New System.Drawing.Size(719, 25)
        Me.pnlA11.TabIndex = 7
        '
        'optA11_1
        '
        Me.optA11_1.AutoSize = True
        Me.optA11_1.BackColor = System.Drawing.Color.Transparent
        Me.optA11_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA11_1.Location = New System.Drawing.Point(4, 3)
        Me.optA11_1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA11_1.Name = "optA11_1"
        Me.optA11_1.Size = New System.Drawing.Size(99, 18)
        Me.optA11_1.TabIndex = 3
        Me.optA11_1.TabStop = True
        Me.optA11_1.Text = "1. 해당없음"
        Me.optA11_1.UseVisualStyleBackColor = False
        '
        'optA11_2
        '
        Me.optA11_2.AutoSize = True
        Me.optA11_2.BackColor = System.Drawing.Color.Transparent
        Me.optA11_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA11_2.Location = New System.Drawing.Point(105, 3)
        Me.optA11_2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA11_2.Name = "optA11_2"
        Me.optA11_2.Size = New System.Drawing.Size(85, 18)
        Me.optA11_2.TabIndex = 4
        Me.optA11_2.TabStop = True
        Me.optA11_2.Text = "2. 미신청"
        Me.optA11_2.UseVisualStyleBackColor = False
        '
        'optA11_6
        '
        Me.optA11_6.AutoSize = True
        Me.optA11_6.BackColor = System.Drawing.Color.Transparent
        Me.optA11_6.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA11_6.Location = New System.Drawing.Point(604, 3)
        Me.optA11_6.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA11_6.Name = "optA11_6"
        Me.optA11_6.Size = New System.Drawing.Size(109, 18)
        Me.optA11_6.TabIndex = 8
        Me.optA11_6.TabStop = True
        Me.optA11_6.Text = "6. 등급 외 자"
        Me.optA11_6.UseVisualStyleBackColor = False
        '
        'optA11_3
        '
        Me.optA11_3.AutoSize = True
        Me.optA11_3.BackColor = System.Drawing.Color.Transparent
        Me.optA11_3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA11_3.Location = New System.Drawing.Point(192, 3)
        Me.optA11_3.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA11_3.Name = "optA11_3"
        Me.optA11_3.Size = New System.Drawing.Size(85, 18)
        Me.optA11_3.TabIndex = 5
        Me.optA11_3.TabStop = True
        Me.optA11_3.Text = "3. 신청중"
        Me.optA11_3.UseVisualStyleBackColor = False
        '
        'optA11_5
        '
        Me.optA11_5.AutoSize = True
        Me.optA11_5.BackColor = System.Drawing.Color.Transparent
        Me.optA11_5.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA11_5.Location = New System.Drawing.Point(493, 3)
        Me.optA11_5.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA11_5.Name = "optA11_5"
        Me.optA11_5.Size = New System.Drawing.Size(109, 18)
        Me.optA11_5.TabIndex = 7
        Me.optA11_5.TabStop = True
        Me.optA11_5.Text = "5. 등급 내 자"
        Me.optA11_5.UseVisualStyleBackColor = False
        '
        'optA11_4
        '
        Me.optA11_4.AutoSize = True
        Me.optA11_4.BackColor = System.Drawing.Color.Transparent
        Me.optA11_4.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA11_4.Location = New System.Drawing.Point(279, 3)
        Me.optA11_4.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA11_4.Name = "optA11_4"
        Me.optA11_4.Size = New System.Drawing.Size(212, 18)
        Me.optA11_4.TabIndex = 6
        Me.optA11_4.TabStop = True
        Me.optA11_4.Text = "4. 신청하였으나 인정 못 받음"
        Me.optA11_4.UseVisualStyleBackColor = False
        '
        'LabelX4
        '
        Me.LabelX4.AutoSize = True
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(14, 326)
        Me.LabelX4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(605, 19)
        Me.LabelX4.TabIndex = 159
        Me.LabelX4.Text = "12. 장기요양등급 및 이용서비스(평가구분이 `입원시, `장기요양등급 및 신청`이 `5`인 경우만 기재)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(19, 376)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 14)
        Me.Label2.TabIndex = 150
        Me.Label2.Text = "b. 이용서비스"
        '
        'pnlA12a
        '
        Me.pnlA12a.BackColor = System.Drawing.Color.White
        Me.pnlA12a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA12a.Controls.Add(Me.optA12a_1)
        Me.pnlA12a.Controls.Add(Me.optA12a_2)
        Me.pnlA12a.Controls.Add(Me.optA12a_6)
        Me.pnlA12a.Controls.Add(Me.optA12a_3)
        Me.pnlA12a.Controls.Add(Me.optA12a_5)
        Me.pnlA12a.Controls.Add(Me.optA12a_4)
        Me.pnlA12a.Enabled = False
        Me.pnlA12a.Location = New System.Drawing.Point(76, 345)
        Me.pnlA12a.Name = "pnlA12a"
        Me.pnlA12a.Size = New System.Drawing.Size(594, 25)
        Me.pnlA12a.TabIndex = 8
        '
        'optA12a_1
        '
        Me.optA12a_1.AutoSize = True
        Me.optA12a_1.BackColor = System.Drawing.Color.Transparent
        Me.optA12a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA12a_1.Location = New System.Drawing.Point(4, 3)
        Me.optA12a_1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA12a_1.Name = "optA12a_1"
        Me.optA12a_1.Size = New System.Drawing.Size(79, 18)
        Me.optA12a_1.TabIndex = 3
        Me.optA12a_1.TabStop = True
        Me.optA12a_1.Text = "1. 1등급"
        Me.optA12a_1.UseVisualStyleBackColor = False
        '
        'optA12a_2
        '
        Me.optA12a_2.AutoSize = True
        Me.optA12a_2.BackColor = System.Drawing.Color.Transparent
        Me.optA12a_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA12a_2.Location = New System.Drawing.Point(85, 3)
        Me.optA12a_2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA12a_2.Name = "optA12a_2"
        Me.optA12a_2.Size = New System.Drawing.Size(79, 18)
        Me.optA12a_2.TabIndex = 4
        Me.optA12a_2.TabStop = True
        Me.optA12a_2.Text = "2. 2등급"
        Me.optA12a_2.UseVisualStyleBackColor = False
        '
        'optA12a_6
        '
        Me.optA12a_6.AutoSize = True
        Me.optA12a_6.BackColor = System.Drawing.Color.Transparent
        Me.optA12a_6.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA12a_6.Location = New System.Drawing.Point(476, 3)
        Me.optA12a_6.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA12a_6.Name = "optA12a_6"
        Me.optA12a_6.Size = New System.Drawing.Size(104, 18)
        Me.optA12a_6.TabIndex = 8
        Me.optA12a_6.TabStop = True
        Me.optA12a_6.Text = "6. 확인 불가"
        Me.optA12a_6.UseVisualStyleBackColor = False
        '
        'optA12a_3
        '
        Me.optA12a_3.AutoSize = True
        Me.optA12a_3.BackColor = System.Drawing.Color.Transparent
        Me.optA12a_3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA12a_3.Location = New System.Drawing.Point(166, 3)
        Me.optA12a_3.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA12a_3.Name = "optA12a_3"
        Me.optA12a_3.Size = New System.Drawing.Size(79, 18)
        Me.optA12a_3.TabIndex = 5
        Me.optA12a_3.TabStop = True
        Me.optA12a_3.Text = "3. 3등급"
        Me.optA12a_3.UseVisualStyleBackColor = False
        '
        'optA12a_5
        '
        Me.optA12a_5.AutoSize = True
        Me.optA12a_5.BackColor = System.Drawing.Color.Transparent
        Me.optA12a_5.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA12a_5.Location = New System.Drawing.Point(347, 3)
        Me.optA12a_5.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.optA12a_5.Name = "optA12a_5"
        Me.optA12a_5.Size = New System.Drawing.Size(127, 18)
        Me.optA12a_5.TabIndex = 7
        Me.optA12a_5.TabStop = True
        Me.optA12a_5.Text = "5. 인지지원등급"
        Me.optA12a_5.UseVisualStyleBackColor = False
        '
        'optA12a_4
        '
        Me.optA12a_4.AutoSize = True
        Me.optA12a_4.BackColor = System.Drawing.Color.Transparent
        Me.optA12a_4.Font = New System.Drawing.Font("굴림", 10.0!)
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
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX3.ForeColor = System.Drawing.Color.Black
        Me.LabelX3.Location = New System.Drawing.Point(14, 277)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(385, 19)
        Me.LabelX3.TabIndex = 147
        Me.LabelX3.Text = "11. 장기요양등급 및 신청(평가구분이 `입원시`인 경우만 기재)"
        '
        'pnlA8
        '
        Me.pnlA8.BackColor = System.Drawing.Color.White
        Me.pnlA8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA8.Controls.Add(Me.optA8_1)
        Me.pnlA8.Controls.Add(Me.optA8_2)
        Me.pnlA8.Controls.Add(Me.optA8_6)
        Me.pnlA8.Controls.Add(Me.optA8_3)
        Me.pnlA8.Controls.Add(Me.optA8_5)
        Me.pnlA8.Controls.Add(Me.optA8_4)
        Me.pnlA8.Enabled = False
        Me.pnlA8.Location = New System.Drawing.Point(22, 151)
        Me.pnlA8.Name = "pnlA8"
        Me.pnlA8.Size = New System.Drawing.Size(648, 25)
        Me.pnlA8.TabIndex = 3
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
        'pnlA7
        '
        Me.pnlA7.BackColor = System.Drawing.Color.White
        Me.pnlA7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA7.Controls.Add(Me.optA7_1)
        Me.pnlA7.Controls.Add(Me.optA7_2)
        Me.pnlA7.Controls.Add(Me.optA7_7)
        Me.pnlA7.Controls.Add(Me.optA7_3)
        Me.pnlA7.Controls.Add(Me.optA7_6)
        Me.pnlA7.Controls.Add(Me.optA7_4)
        Me.pnlA7.Controls.Add(Me.optA7_5)
        Me.pnlA7.Location = New System.Drawing.Point(22, 67)
        Me.pnlA7.Name = "pnlA7"
        Me.pnlA7.Size = New System.Drawing.Size(648, 65)
        Me.pnlA7.TabIndex = 2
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
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX22.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX22.FontBold = True
        Me.LabelX22.ForeColor = System.Drawing.Color.Blue
        Me.LabelX22.Location = New System.Drawing.Point(1, 1)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(814, 16)
        Me.LabelX22.TabIndex = 100
        Me.LabelX22.Text = "  A. 일 반 사 항"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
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
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX34.ForeColor = System.Drawing.Color.Black
        Me.LabelX34.Location = New System.Drawing.Point(14, 50)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(426, 19)
        Me.LabelX34.TabIndex = 103
        Me.LabelX34.Text = "7. 입원 직전에 주로 살던곳(5. 평가구분 중 입원 환자인 경우만 기재)"
        '
        'LabelX33
        '
        Me.LabelX33.AutoSize = True
        Me.LabelX33.BackColor = System.Drawing.Color.Transparent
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
        'pnlMain_HI
        '
        Me.pnlMain_HI.AutoScroll = True
        Me.pnlMain_HI.Controls.Add(Me.btnH4)
        Me.pnlMain_HI.Controls.Add(Me.pnlI5e)
        Me.pnlMain_HI.Controls.Add(Me.I5hCheckBox)
        Me.pnlMain_HI.Controls.Add(Me.H3bInput)
        Me.pnlMain_HI.Controls.Add(Me.Label71)
        Me.pnlMain_HI.Controls.Add(Me.Label70)
        Me.pnlMain_HI.Controls.Add(Me.btnH22)
        Me.pnlMain_HI.Controls.Add(Me.Panel34)
        Me.pnlMain_HI.Controls.Add(Me.btnH3a)
        Me.pnlMain_HI.Controls.Add(Me.Label43)
        Me.pnlMain_HI.Controls.Add(Me.LabelX30)
        Me.pnlMain_HI.Controls.Add(Me.I2aPanel)
        Me.pnlMain_HI.Controls.Add(Me.Label50)
        Me.pnlMain_HI.Controls.Add(Me.Label42)
        Me.pnlMain_HI.Controls.Add(Me.LabelX97)
        Me.pnlMain_HI.Controls.Add(Me.LabelX106)
        Me.pnlMain_HI.Controls.Add(Me.LabelX29)
        Me.pnlMain_HI.Controls.Add(Me.sprI1)
        Me.pnlMain_HI.Controls.Add(Me.btnH23b)
        Me.pnlMain_HI.Controls.Add(Me.LabelX105)
        Me.pnlMain_HI.Controls.Add(Me.Label49)
        Me.pnlMain_HI.Controls.Add(Me.LabelX98)
        Me.pnlMain_HI.Controls.Add(Me.LabelX84)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_g)
        Me.pnlMain_HI.Controls.Add(Me.btnH21b)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_f)
        Me.pnlMain_HI.Controls.Add(Me.LabelX85)
        Me.pnlMain_HI.Controls.Add(Me.txtH23b_1)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_e)
        Me.pnlMain_HI.Controls.Add(Me.H21bDateTimeInput)
        Me.pnlMain_HI.Controls.Add(Me.dtiI2b)
        Me.pnlMain_HI.Controls.Add(Me.txtH21b_1)
        Me.pnlMain_HI.Controls.Add(Me.pnlI5d)
        Me.pnlMain_HI.Controls.Add(Me.LabelX89)
        Me.pnlMain_HI.Controls.Add(Me.LabelX101)
        Me.pnlMain_HI.Controls.Add(Me.pnlH4b)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_d)
        Me.pnlMain_HI.Controls.Add(Me.LabelX90)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_c)
        Me.pnlMain_HI.Controls.Add(Me.Label41)
        Me.pnlMain_HI.Controls.Add(Me.LabelX102)
        Me.pnlMain_HI.Controls.Add(Me.LabelX93)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_b)
        Me.pnlMain_HI.Controls.Add(Me.pnlH4a)
        Me.pnlMain_HI.Controls.Add(Me.chkI4_a)
        Me.pnlMain_HI.Controls.Add(Me.LabelX94)
        Me.pnlMain_HI.Controls.Add(Me.chkI5_a)
        Me.pnlMain_HI.Controls.Add(Me.Label40)
        Me.pnlMain_HI.Controls.Add(Me.chkI4_b)
        Me.pnlMain_HI.Controls.Add(Me.H1Panel)
        Me.pnlMain_HI.Controls.Add(Me.LabelX104)
        Me.pnlMain_HI.Controls.Add(Me.H3bPanel)
        Me.pnlMain_HI.Controls.Add(Me.chkI4_e)
        Me.pnlMain_HI.Controls.Add(Me.Panel28)
        Me.pnlMain_HI.Controls.Add(Me.chkI4_d)
        Me.pnlMain_HI.Controls.Add(Me.Label39)
        Me.pnlMain_HI.Controls.Add(Me.chkI4_c)
        Me.pnlMain_HI.Controls.Add(Me.Label33)
        Me.pnlMain_HI.Controls.Add(Me.H3aPanel)
        Me.pnlMain_HI.Controls.Add(Me.Label34)
        Me.pnlMain_HI.Controls.Add(Me.Label38)
        Me.pnlMain_HI.Controls.Add(Me.H22Panel)
        Me.pnlMain_HI.Controls.Add(Me.H23bDateTimeInput)
        Me.pnlMain_HI.Controls.Add(Me.LabelX11)
        Me.pnlMain_HI.Controls.Add(Me.Label37)
        Me.pnlMain_HI.Controls.Add(Me.Label35)
        Me.pnlMain_HI.Controls.Add(Me.Panel30)
        Me.pnlMain_HI.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMain_HI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain_HI.Location = New System.Drawing.Point(0, 26)
        Me.pnlMain_HI.Name = "pnlMain_HI"
        Me.pnlMain_HI.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMain_HI.Size = New System.Drawing.Size(816, 725)
        '
        '
        '
        Me.pnlMain_HI.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlMain_HI.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlMain_HI.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pnlMain_HI.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnlMain_HI.Style.GradientAngle = 90
        Me.pnlMain_HI.TabIndex = 17
        Me.pnlMain_HI.TabItem = Me.tabiHI
        '
        'btnH4
        '
        Me.btnH4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnH4.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnH4.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnH4.Location = New System.Drawing.Point(569, 220)
        Me.btnH4.Name = "btnH4"
        Me.btnH4.Size = New System.Drawing.Size(26, 24)
        Me.btnH4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnH4.Symbol = ChrW(&HF002)
        Me.btnH4.SymbolSize = 13.0!
        Me.btnH4.TabIndex = 256
        Me.btnH4.TabStop = False
        Me.btnH4.Tag = "Select"
        Me.btnH4.TextColor = System.Drawing.Color.White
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
        'I5hCheckBox
        '
        Me.I5hCheckBox.AutoSize = True
        Me.I5hCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.I5hCheckBox.Checked = True
        Me.I5hCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.I5hCheckBox.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.I5hCheckBox.Location = New System.Drawing.Point(373, 685)
        Me.I5hCheckBox.Name = "chkI5_h"
        Me.I5hCheckBox.Size = New System.Drawing.Size(124, 17)
        Me.I5hCheckBox.TabIndex = 32
        Me.I5hCheckBox.Text = "h. 해당사항 없음"
        Me.I5hCheckBox.UseVisualStyleBackColor = False
        '
        'H3bInput
        '
        '
        '
        '
        Me.H3bInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.H3bInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.H3bInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.H3bInput.Enabled = False
        Me.H3bInput.Location = New System.Drawing.Point(591, 197)
        Me.H3bInput.MaxValue = 99
        Me.H3bInput.MinValue = 0
        Me.H3bInput.Name = "iiH3b_2"
        Me.H3bInput.ShowUpDown = True
        Me.H3bInput.Size = New System.Drawing.Size(46, 21)
        Me.H3bInput.TabIndex = 11
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label71.Location = New System.Drawing.Point(488, 200)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(97, 14)
        Me.Label71.TabIndex = 255
        Me.Label71.Text = "b-2. 실시일수"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label70.Location = New System.Drawing.Point(217, 200)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(97, 14)
        Me.Label70.TabIndex = 254
        Me.Label70.Text = "b-1. 실시여부"
        '
        'btnH22
        '
        Me.btnH22.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnH22.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnH22.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnH22.Location = New System.Drawing.Point(453, 96)
        Me.btnH22.Name = "btnH22"
        Me.btnH22.Size = New System.Drawing.Size(25, 22)
        Me.btnH22.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnH22.Symbol = ChrW(&HF002)
        Me.btnH22.SymbolSize = 13.0!
        Me.btnH22.TabIndex = 253
        Me.btnH22.TabStop = False
        Me.btnH22.Tag = "Select"
        Me.btnH22.TextColor = System.Drawing.Color.White
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.White
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.optI3_2)
        Me.Panel34.Controls.Add(Me.optI3_0)
        Me.Panel34.Controls.Add(Me.optI3_1)
        Me.Panel34.Location = New System.Drawing.Point(404, 505)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(236, 22)
        Me.Panel34.TabIndex = 16
        '
        'optI3_2
        '
        Me.optI3_2.AutoSize = True
        Me.optI3_2.BackColor = System.Drawing.Color.Transparent
        Me.optI3_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optI3_2.Location = New System.Drawing.Point(137, 1)
        Me.optI3_2.Name = "optI3_2"
        Me.optI3_2.Size = New System.Drawing.Size(92, 17)
        Me.optI3_2.TabIndex = 5
        Me.optI3_2.Text = "2. 확인불가"
        Me.optI3_2.UseVisualStyleBackColor = False
        '
        'optI3_0
        '
        Me.optI3_0.AutoSize = True
        Me.optI3_0.BackColor = System.Drawing.Color.Transparent
        Me.optI3_0.Checked = True
        Me.optI3_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optI3_0.Location = New System.Drawing.Point(3, 1)
        Me.optI3_0.Name = "optI3_0"
        Me.optI3_0.Size = New System.Drawing.Size(66, 17)
        Me.optI3_0.TabIndex = 3
        Me.optI3_0.TabStop = True
        Me.optI3_0.Text = "0. 없음"
        Me.optI3_0.UseVisualStyleBackColor = False
        '
        'optI3_1
        '
        Me.optI3_1.AutoSize = True
        Me.optI3_1.BackColor = System.Drawing.Color.Transparent
        Me.optI3_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optI3_1.Location = New System.Drawing.Point(70, 1)
        Me.optI3_1.Name = "optI3_1"
        Me.optI3_1.Size = New System.Drawing.Size(66, 17)
        Me.optI3_1.TabIndex = 4
        Me.optI3_1.Text = "1. 있음"
        Me.optI3_1.UseVisualStyleBackColor = False
        '
        'btnH3a
        '
        Me.btnH3a.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnH3a.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnH3a.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnH3a.Location = New System.Drawing.Point(485, 170)
        Me.btnH3a.Name = "btnH3a"
        Me.btnH3a.Size = New System.Drawing.Size(47, 24)
        Me.btnH3a.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnH3a.Symbol = ChrW(&HF002)
        Me.btnH3a.SymbolSize = 13.0!
        Me.btnH3a.TabIndex = 252
        Me.btnH3a.TabStop = False
        Me.btnH3a.Tag = "Select"
        Me.btnH3a.TextColor = System.Drawing.Color.White
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label43.Location = New System.Drawing.Point(26, 481)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(200, 14)
        Me.Label43.TabIndex = 236
        Me.Label43.Text = "b. 발생한 경우 기재     발생일"
        '
        'LabelX30
        '
        Me.LabelX30.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX30.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX30.FontBold = True
        Me.LabelX30.ForeColor = System.Drawing.Color.Blue
        Me.LabelX30.Location = New System.Drawing.Point(1, 1)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(814, 16)
        Me.LabelX30.TabIndex = 191
        Me.LabelX30.Text = "  H. 영 양 상 태"
        '
        'I2aPanel
        '
        Me.I2aPanel.BackColor = System.Drawing.Color.White
        Me.I2aPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.I2aPanel.Controls.Add(Me.optI2a_1)
        Me.I2aPanel.Controls.Add(Me.optI2a_0)
        Me.I2aPanel.Location = New System.Drawing.Point(378, 452)
        Me.I2aPanel.Name = "pnlI2a"
        Me.I2aPanel.Size = New System.Drawing.Size(153, 22)
        Me.I2aPanel.TabIndex = 14
        '
        'optI2a_1
        '
        Me.optI2a_1.AutoSize = True
        Me.optI2a_1.BackColor = System.Drawing.Color.Transparent
        Me.optI2a_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optI2a_1.Location = New System.Drawing.Point(80, 1)
        Me.optI2a_1.Name = "optI2a_1"
        Me.optI2a_1.Size = New System.Drawing.Size(66, 17)
        Me.optI2a_1.TabIndex = 4
        Me.optI2a_1.Text = "1. 있음"
        Me.optI2a_1.UseVisualStyleBackColor = False
        '
        'optI2a_0
        '
        Me.optI2a_0.AutoSize = True
        Me.optI2a_0.BackColor = System.Drawing.Color.Transparent
        Me.optI2a_0.Checked = True
        Me.optI2a_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optI2a_0.Location = New System.Drawing.Point(3, 1)
        Me.optI2a_0.Name = "optI2a_0"
        Me.optI2a_0.Size = New System.Drawing.Size(66, 17)
        Me.optI2a_0.TabIndex = 3
        Me.optI2a_0.TabStop = True
        Me.optI2a_0.Text = "0. 없음"
        Me.optI2a_0.UseVisualStyleBackColor = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label50.Location = New System.Drawing.Point(126, 149)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(156, 14)
        Me.Label50.TabIndex = 251
        Me.Label50.Text = "b-1 키 (cm단위로기재)"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label42.Location = New System.Drawing.Point(25, 457)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(347, 14)
        Me.Label42.TabIndex = 234
        Me.Label42.Text = "a. 이전 평가 이후 새로운 욕창(압박성궤양) 발생 여부"
        '
        'LabelX97
        '
        Me.LabelX97.AutoSize = True
    End Sub

End Class
End Namespace
