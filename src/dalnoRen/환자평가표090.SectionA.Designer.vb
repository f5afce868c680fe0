Namespace dalnoRen
Partial Public Class 환자평가표090
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Panel3.Controls.Add(Me.optA14b_0)
        Me.Panel3.Controls.Add(Me.optA14b_1)
        Me.Panel3.Location = New System.Drawing.Point(-1, -1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(153, 21)
        Me.Panel3.TabIndex = 8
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
        'optA14b_1
        Me.optA14b_1.AutoSize = True
        Me.optA14b_1.BackColor = System.Drawing.Color.Transparent
        Me.optA14b_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA14b_1.Location = New System.Drawing.Point(92, 0)
        Me.optA14b_1.Name = "optA14b_1"
        Me.optA14b_1.Size = New System.Drawing.Size(57, 18)
        Me.optA14b_1.TabIndex = 6
        Me.optA14b_1.Text = "1. 예"
        Me.optA14b_1.UseVisualStyleBackColor = False
        'RadioButton1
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
        'RadioButton2
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.RadioButton2.Location = New System.Drawing.Point(92, 0)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(57, 18)
        Me.RadioButton2.TabIndex = 6
        Me.RadioButton2.Text = "1. 예"
        Me.RadioButton2.UseVisualStyleBackColor = False
        'Label62
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label62.Location = New System.Drawing.Point(16, 123)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(505, 14)
        Me.Label62.TabIndex = 246
        Me.Label62.Text = "g. 먹을 것이 없거나, 학대를 받는 등 긴급하게 도움이 필요한 적이 있는지 여부"
        'Label63
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label63.Location = New System.Drawing.Point(16, 103)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(458, 14)
        Me.Label63.TabIndex = 245
        Me.Label63.Text = "f. 교통수단 부족으로 진료,복지관 등 외출이 어려웠던 적이 있는지 여부"
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label60.Location = New System.Drawing.Point(16, 83)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(463, 14)
        Me.Label60.TabIndex = 244
        Me.Label60.Text = "e. 병원비, 월세, 주거비, 난방비 등 비용 지불이 어려운적이 있는지 여부"
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label61.Location = New System.Drawing.Point(16, 63)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(387, 14)
        Me.Label61.TabIndex = 243
        Me.Label61.Text = "d. 안정적으로 거주할 집이 없어 노숙을 한 적이 있는지 여부"
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label59.Location = New System.Drawing.Point(16, 43)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(486, 14)
        Me.Label59.TabIndex = 242
        Me.Label59.Text = "c. 전기,수도 등 공과금 미납으로 서비스 중단 고지를 받은 적이 있는지 여부"
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label58.Location = New System.Drawing.Point(16, 23)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(392, 14)
        Me.Label58.TabIndex = 241
        Me.Label58.Text = "b. 식사준비, 간병등의 도움을 줄 수 있는 사람이 없는지 여부"
        'chkA14_a
        Me.chkA14_a.AutoSize = True
        Me.chkA14_a.BackColor = System.Drawing.Color.Transparent
        Me.chkA14_a.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA14_a.Location = New System.Drawing.Point(0, 0)
        Me.chkA14_a.Name = "chkA14_a"
        Me.chkA14_a.Size = New System.Drawing.Size(343, 19)
        Me.chkA14_a.TabIndex = 164
        Me.chkA14_a.Text = "a. 응답거부(b~g에 대하여 응답을 거부시 선택)"
        Me.chkA14_a.UseVisualStyleBackColor = False
        'pnlA13
        Me.pnlA13.BackColor = System.Drawing.Color.White
        Me.pnlA13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA13.Controls.Add(Me.optA13_0)
        Me.pnlA13.Controls.Add(Me.optA13_1)
        Me.pnlA13.Enabled = False
        Me.pnlA13.Location = New System.Drawing.Point(638, 412)
        Me.pnlA13.Name = "pnlA13"
        Me.pnlA13.Size = New System.Drawing.Size(153, 26)
        Me.pnlA13.TabIndex = 10
        'optA13_0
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
        'optA13_1
        Me.optA13_1.AutoSize = True
        Me.optA13_1.BackColor = System.Drawing.Color.Transparent
        Me.optA13_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA13_1.Location = New System.Drawing.Point(92, 3)
        Me.optA13_1.Name = "optA13_1"
        Me.optA13_1.Size = New System.Drawing.Size(57, 18)
        Me.optA13_1.TabIndex = 6
        Me.optA13_1.Text = "1. 예"
        Me.optA13_1.UseVisualStyleBackColor = False
        'PanelA12b
        Me.PanelA12b.BackColor = System.Drawing.Color.Transparent
        Me.PanelA12b.Controls.Add(Me.chkA12b_1)
        Me.PanelA12b.Controls.Add(Me.chkA12b_2)
        Me.PanelA12b.Controls.Add(Me.chkA12b_3)
        Me.PanelA12b.Controls.Add(Me.chkA12b_4)
        Me.PanelA12b.Controls.Add(Me.chkA12b_5)
        Me.PanelA12b.Controls.Add(Me.chkA12b_6)
        Me.PanelA12b.Controls.Add(Me.chkA12b_7)
        Me.PanelA12b.Controls.Add(Me.chkA12b_8)
        Me.PanelA12b.Enabled = False
        Me.PanelA12b.Location = New System.Drawing.Point(117, 372)
        Me.PanelA12b.Name = "pnlA12b"
        Me.PanelA12b.Size = New System.Drawing.Size(553, 41)
        Me.PanelA12b.TabIndex = 9
        'chkA12b_1
        Me.chkA12b_1.AutoSize = True
        Me.chkA12b_1.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_1.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_1.Location = New System.Drawing.Point(3, 0)
        Me.chkA12b_1.Name = "chkA12b_1"
        Me.chkA12b_1.Size = New System.Drawing.Size(124, 19)
        Me.chkA12b_1.TabIndex = 151
        Me.chkA12b_1.Text = "1. 주.야간보호"
        Me.chkA12b_1.UseVisualStyleBackColor = False
        'chkA12b_2
        Me.chkA12b_2.AutoSize = True
        Me.chkA12b_2.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_2.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_2.Location = New System.Drawing.Point(133, 0)
        Me.chkA12b_2.Name = "chkA12b_2"
        Me.chkA12b_2.Size = New System.Drawing.Size(104, 19)
        Me.chkA12b_2.TabIndex = 152
        Me.chkA12b_2.Text = "2. 방문요양"
        Me.chkA12b_2.UseVisualStyleBackColor = False
        'chkA12b_3
        Me.chkA12b_3.AutoSize = True
        Me.chkA12b_3.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_3.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_3.Location = New System.Drawing.Point(333, -1)
        Me.chkA12b_3.Name = "chkA12b_3"
        Me.chkA12b_3.Size = New System.Drawing.Size(104, 19)
        Me.chkA12b_3.TabIndex = 153
        Me.chkA12b_3.Text = "3. 방문간호"
        Me.chkA12b_3.UseVisualStyleBackColor = False
        'chkA12b_4
        Me.chkA12b_4.AutoSize = True
        Me.chkA12b_4.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_4.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_4.Location = New System.Drawing.Point(443, -1)
        Me.chkA12b_4.Name = "chkA12b_4"
        Me.chkA12b_4.Size = New System.Drawing.Size(104, 19)
        Me.chkA12b_4.TabIndex = 154
        Me.chkA12b_4.Text = "4. 방문목욕"
        Me.chkA12b_4.UseVisualStyleBackColor = False
        'chkA12b_5
        Me.chkA12b_5.AutoSize = True
        Me.chkA12b_5.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_5.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_5.Location = New System.Drawing.Point(3, 22)
        Me.chkA12b_5.Name = "chkA12b_5"
        Me.chkA12b_5.Size = New System.Drawing.Size(104, 19)
        Me.chkA12b_5.TabIndex = 155
        Me.chkA12b_5.Text = "5. 단기보호"
        Me.chkA12b_5.UseVisualStyleBackColor = False
        'chkA12b_6
        Me.chkA12b_6.AutoSize = True
        Me.chkA12b_6.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_6.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_6.Location = New System.Drawing.Point(133, 22)
        Me.chkA12b_6.Name = "chkA12b_6"
        Me.chkA12b_6.Size = New System.Drawing.Size(194, 19)
        Me.chkA12b_6.TabIndex = 156
        Me.chkA12b_6.Text = "6. 복지용구 구입 및 대여"
        Me.chkA12b_6.UseVisualStyleBackColor = False
        'chkA12b_7
        Me.chkA12b_7.AutoSize = True
        Me.chkA12b_7.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_7.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_7.Location = New System.Drawing.Point(333, 21)
        Me.chkA12b_7.Name = "chkA12b_7"
        Me.chkA12b_7.Size = New System.Drawing.Size(104, 19)
        Me.chkA12b_7.TabIndex = 157
        Me.chkA12b_7.Text = "7. 시설입소"
        Me.chkA12b_7.UseVisualStyleBackColor = False
        'chkA12b_8
        Me.chkA12b_8.AutoSize = True
        Me.chkA12b_8.BackColor = System.Drawing.Color.Transparent
        Me.chkA12b_8.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkA12b_8.Location = New System.Drawing.Point(443, 21)
        Me.chkA12b_8.Name = "chkA12b_8"
        Me.chkA12b_8.Size = New System.Drawing.Size(74, 19)
        Me.chkA12b_8.TabIndex = 158
        Me.chkA12b_8.Text = "8. 기타"
        Me.chkA12b_8.UseVisualStyleBackColor = False
        'txtysmyung
        Me.txtysmyung.Border.Class = "TextBoxBorder"
        Me.txtysmyung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtysmyung.Location = New System.Drawing.Point(166, 597)
        Me.txtysmyung.Name = "txtysmyung"
        Me.txtysmyung.PreventEnterBeep = True
        Me.txtysmyung.ReadOnly = True
        Me.txtysmyung.Size = New System.Drawing.Size(570, 21)
        Me.txtysmyung.TabIndex = 178
        'txtyscode
        Me.txtyscode.Border.Class = "TextBoxBorder"
        Me.txtyscode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtyscode.Location = New System.Drawing.Point(79, 597)
        Me.txtyscode.Name = "txtyscode"
        Me.txtyscode.PreventEnterBeep = True
        Me.txtyscode.ReadOnly = True
        Me.txtyscode.Size = New System.Drawing.Size(81, 21)
        Me.txtyscode.TabIndex = 177
        'lblDoctorSign
        Me.lblDoctorSign.AutoSize = True
        Me.lblDoctorSign.BackColor = System.Drawing.Color.Transparent
        Me.lblDoctorSign.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDoctorSign.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDoctorSign.ForeColor = System.Drawing.Color.Blue
        Me.lblDoctorSign.Location = New System.Drawing.Point(477, 644)
        Me.lblDoctorSign.Name = "lblDoctorSign"
        Me.lblDoctorSign.Size = New System.Drawing.Size(34, 19)
        Me.lblDoctorSign.TabIndex = 176
        Me.lblDoctorSign.Text = "사인"
        Me.lblDoctorSign.Visible = False
        'picDoctorSign
        Me.picDoctorSign.BackColor = System.Drawing.Color.White
        Me.picDoctorSign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picDoctorSign.Location = New System.Drawing.Point(514, 643)
        Me.picDoctorSign.Name = "picDoctorSign"
        Me.picDoctorSign.Size = New System.Drawing.Size(70, 70)
        Me.picDoctorSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picDoctorSign.TabIndex = 175
        Me.picDoctorSign.TabStop = False
        Me.picDoctorSign.Visible = False
        'txtDoctor
        Me.txtDoctor.Border.Class = "TextBoxBorder"
        Me.txtDoctor.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDoctor.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtDoctor.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtDoctor.Location = New System.Drawing.Point(514, 619)
        Me.txtDoctor.Name = "txtDoctor"
        Me.txtDoctor.PreventEnterBeep = True
        Me.txtDoctor.Size = New System.Drawing.Size(80, 22)
        Me.txtDoctor.TabIndex = 174
        'LabelX8
        Me.LabelX8.AutoSize = True
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX8.ForeColor = System.Drawing.Color.Blue
        Me.LabelX8.Location = New System.Drawing.Point(477, 622)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(34, 19)
        Me.LabelX8.TabIndex = 172
        Me.LabelX8.Text = "의사"
        'LabelX6
        Me.LabelX6.AutoSize = True
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX6.ForeColor = System.Drawing.Color.Black
        Me.LabelX6.Location = New System.Drawing.Point(14, 437)
        Me.LabelX6.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(519, 19)
        Me.LabelX6.TabIndex = 163
        Me.LabelX6.Text = "14. 사회환경 선별조사(평가구분이 `입원시`, 지난 1년 동안의 상황을 종합하여 기재)"
        'LabelX5
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX5.ForeColor = System.Drawing.Color.Black
        Me.LabelX5.Location = New System.Drawing.Point(14, 417)
        Me.LabelX5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(612, 19)
        Me.LabelX5.TabIndex = 161
        Me.LabelX5.Text = "13. 장기요양서비스 이용의향(평가구분이 `입원시, `장기요양등급 및 신청`이 '2', `4`인 " &
    "경우만 기재)"
        'pnlA11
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
        'optA11_1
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
        'optA11_2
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
        'optA11_6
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
        'optA11_3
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
        'optA11_5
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
        'optA11_4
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
        'LabelX4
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
        Me.LabelX4.Text = "12. 장기요양등급 및 이용서비스(평가구분이 `입원시, `장기요양등급 및 신청`이 `5`인 경" &
    "우만 기재)"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(19, 376)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 14)
        Me.Label2.TabIndex = 150
        Me.Label2.Text = "b. 이용서비스"
        'pnlA12a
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
        'optA12a_1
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
        'optA12a_2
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
        'optA12a_6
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
        'optA12a_3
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
        'optA12a_5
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
        'optA12a_4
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
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(19, 351)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 14)
        Me.Label1.TabIndex = 148
        Me.Label1.Text = "a. 등급"
        'LabelX3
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
        'pnlA8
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
        'optA8_1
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
        'optA8_2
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
        'optA8_6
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
        'optA8_3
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
        'optA8_5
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
        'optA8_4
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
        'pnlA7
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
        'optA7_1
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
        'optA7_2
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
        'optA7_7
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
        'optA7_3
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
        'optA7_6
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
        'optA7_4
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
        'optA7_5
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
        'LabelX2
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
        'pnlA5
        Me.pnlA5.BackColor = System.Drawing.Color.Transparent
        Me.pnlA5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlA5.Controls.Add(Me.optA5_3)
        Me.pnlA5.Controls.Add(Me.optA5_1)
        Me.pnlA5.Controls.Add(Me.optA5_2)
        Me.pnlA5.Location = New System.Drawing.Point(98, 19)
        Me.pnlA5.Name = "pnlA5"
        Me.pnlA5.Size = New System.Drawing.Size(351, 25)
        Me.pnlA5.TabIndex = 1
        'optA5_3
        Me.optA5_3.AutoSize = True
        Me.optA5_3.BackColor = System.Drawing.Color.Transparent
        Me.optA5_3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA5_3.Location = New System.Drawing.Point(177, 3)
        Me.optA5_3.Name = "optA5_3"
        Me.optA5_3.Size = New System.Drawing.Size(175, 18)
        Me.optA5_3.TabIndex = 5
        Me.optA5_3.Text = "이전 환자평가표를 적용"
        Me.optA5_3.UseVisualStyleBackColor = False
        'optA5_1
        Me.optA5_1.AutoSize = True
        Me.optA5_1.BackColor = System.Drawing.Color.Transparent
        Me.optA5_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optA5_1.Location = New System.Drawing.Point(3, 3)
        Me.optA5_1.Name = "optA5_1"
        Me.optA5_1.Size = New System.Drawing.Size(67, 18)
        Me.optA5_1.TabIndex = 3
        Me.optA5_1.Text = "입원시"
        Me.optA5_1.UseVisualStyleBackColor = False
        'optA5_2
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
        'LabelX22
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
        'LabelX1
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
        'picNurseSign
        Me.picNurseSign.BackColor = System.Drawing.Color.White
        Me.picNurseSign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picNurseSign.Location = New System.Drawing.Point(656, 643)
        Me.picNurseSign.Name = "picNurseSign"
        Me.picNurseSign.Size = New System.Drawing.Size(70, 70)
        Me.picNurseSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picNurseSign.TabIndex = 119
        Me.picNurseSign.TabStop = False
        Me.picNurseSign.Visible = False
        'txtNurse
        Me.txtNurse.Border.Class = "TextBoxBorder"
        Me.txtNurse.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNurse.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNurse.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtNurse.Location = New System.Drawing.Point(656, 619)
        Me.txtNurse.Name = "txtNurse"
        Me.txtNurse.PreventEnterBeep = True
        Me.txtNurse.Size = New System.Drawing.Size(80, 22)
        Me.txtNurse.TabIndex = 12
        'lblSign0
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
        'LabelX42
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
        'txtChamgo
        Me.txtChamgo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtChamgo.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtChamgo.Location = New System.Drawing.Point(79, 619)
        Me.txtChamgo.Multiline = True
        Me.txtChamgo.Name = "txtChamgo"
        Me.txtChamgo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtChamgo.Size = New System.Drawing.Size(345, 94)
        Me.txtChamgo.TabIndex = 115
        'LabelX41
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
        'LabelX38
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
        'LabelX35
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
        'LabelX34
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
        'LabelX33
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
        'tabiA
        Me.tabiA.AttachedControl = Me.pnlMain_A
        Me.tabiA.Name = "tabiA"
        Me.tabiA.Text = "A.일반"
        'pnlMain_BC
        Me.pnlMain_BC.AutoScroll = True
        Me.pnlMain_BC.Controls.Add(Me.pnlC3)
        Me.pnlMain_BC.Controls.Add(Me.pnlC2)
        Me.pnlMain_BC.Controls.Add(Me.btnC5)
        Me.pnlMain_BC.Controls.Add(Me.LabelX23)
        Me.pnlMain_BC.Controls.Add(Me.Label20)
        Me.pnlMain_BC.Controls.Add(Me.pnlB2)
        Me.pnlMain_BC.Controls.Add(Me.Label13)
        Me.pnlMain_BC.Controls.Add(Me.Label9)
        Me.pnlMain_BC.Controls.Add(Me.pnlB1)
        Me.pnlMain_BC.Controls.Add(Me.btnC7d)
        Me.pnlMain_BC.Controls.Add(Me.LabelX44)
        Me.pnlMain_BC.Controls.Add(Me.btnC7b)
        Me.pnlMain_BC.Controls.Add(Me.LabelX46)
        Me.pnlMain_BC.Controls.Add(Me.btnC6b)
        Me.pnlMain_BC.Controls.Add(Me.LabelX45)
        Me.pnlMain_BC.Controls.Add(Me.lnkC7b)
        Me.pnlMain_BC.Controls.Add(Me.LabelX24)
        Me.pnlMain_BC.Controls.Add(Me.txtC7d_1)
        Me.pnlMain_BC.Controls.Add(Me.LabelX47)
        Me.pnlMain_BC.Controls.Add(Me.txtC7b_1)
        Me.pnlMain_BC.Controls.Add(Me.LabelX48)
        Me.pnlMain_BC.Controls.Add(Me.txtC6b_1)
        Me.pnlMain_BC.Controls.Add(Me.LabelX49)
        Me.pnlMain_BC.Controls.Add(Me.dtiC7d_2)
        Me.pnlMain_BC.Controls.Add(Me.LabelX50)
        Me.pnlMain_BC.Controls.Add(Me.dtiC7b_2)
        Me.pnlMain_BC.Controls.Add(Me.LabelX51)
        Me.pnlMain_BC.Controls.Add(Me.dtiC6b_2)
        Me.pnlMain_BC.Controls.Add(Me.sprC5)
        Me.pnlMain_BC.Controls.Add(Me.Label10)
        Me.pnlMain_BC.Controls.Add(Me.LabelX52)
        Me.pnlMain_BC.Controls.Add(Me.Label11)
        Me.pnlMain_BC.Controls.Add(Me.pnlC1)
        Me.pnlMain_BC.Controls.Add(Me.Label12)
        Me.pnlMain_BC.Controls.Add(Me.pnlC7c)
        Me.pnlMain_BC.Controls.Add(Me.Label6)
        Me.pnlMain_BC.Controls.Add(Me.pnlC4)
        Me.pnlMain_BC.Controls.Add(Me.Label7)
        Me.pnlMain_BC.Controls.Add(Me.pnlC6)
        Me.pnlMain_BC.Controls.Add(Me.Label8)
        Me.pnlMain_BC.Controls.Add(Me.Label3)
        Me.pnlMain_BC.Controls.Add(Me.pnlC7a)
        Me.pnlMain_BC.Controls.Add(Me.Label4)
        Me.pnlMain_BC.Controls.Add(Me.LabelX9)
        Me.pnlMain_BC.Controls.Add(Me.Label5)
        Me.pnlMain_BC.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMain_BC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain_BC.Location = New System.Drawing.Point(0, 26)
        Me.pnlMain_BC.Name = "pnlMain_BC"
        Me.pnlMain_BC.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMain_BC.Size = New System.Drawing.Size(816, 725)
        Me.pnlMain_BC.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlMain_BC.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    End Sub

#End Region
End Class
End Namespace
