Namespace dalnoRen
Partial Public Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.pnlI5d.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.pnlI5d.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlI5d.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.pnlI5d.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pnlI5d.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pnlI5d.TabIndex = 26
        '
        'chkI5d_2
        '
        Me.chkI5d_2.AutoSize = True
        Me.chkI5d_2.BackColor = System.Drawing.Color.Transparent
        Me.chkI5d_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5d_2.Location = New System.Drawing.Point(55, 2)
        Me.chkI5d_2.Name = "chkI5d_2"
        Me.chkI5d_2.Size = New System.Drawing.Size(80, 17)
        Me.chkI5d_2.TabIndex = 118
        Me.chkI5d_2.Text = "2.발 이외"
        Me.chkI5d_2.UseVisualStyleBackColor = False
        '
        'chkI5d_1
        '
        Me.chkI5d_1.AutoSize = True
        Me.chkI5d_1.BackColor = System.Drawing.Color.Transparent
        Me.chkI5d_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5d_1.Location = New System.Drawing.Point(3, 2)
        Me.chkI5d_1.Name = "chkI5d_1"
        Me.chkI5d_1.Size = New System.Drawing.Size(50, 17)
        Me.chkI5d_1.TabIndex = 117
        Me.chkI5d_1.Text = "1.발"
        Me.chkI5d_1.UseVisualStyleBackColor = False
        '
        'LabelX89
        '
        Me.LabelX89.AutoSize = True
        Me.LabelX89.BackColor = System.Drawing.Color.Transparent
        Me.LabelX89.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX89.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX89.ForeColor = System.Drawing.Color.Black
        Me.LabelX89.Location = New System.Drawing.Point(15, 99)
        Me.LabelX89.Name = "LabelX89"
        Me.LabelX89.Size = New System.Drawing.Size(174, 19)
        Me.LabelX89.TabIndex = 197
        Me.LabelX89.Text = "2-2. 체중감소가 있습니까?"
        '
        'LabelX101
        '
        Me.LabelX101.AutoSize = True
        Me.LabelX101.BackColor = System.Drawing.Color.Transparent
        Me.LabelX101.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX101.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX101.ForeColor = System.Drawing.Color.Black
        Me.LabelX101.Location = New System.Drawing.Point(15, 508)
        Me.LabelX101.Name = "LabelX101"
        Me.LabelX101.Size = New System.Drawing.Size(386, 19)
        Me.LabelX101.TabIndex = 166
        Me.LabelX101.Text = "3. 지난1년사이의 욕창(압박성궤양) 과거력(현재의욕창은제외)"
        '
        'pnlH4b
        '
        Me.pnlH4b.BackColor = System.Drawing.Color.White
        Me.pnlH4b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlH4b.Controls.Add(Me.optH4b_5)
        Me.pnlH4b.Controls.Add(Me.optH4b_0)
        Me.pnlH4b.Controls.Add(Me.optH4b_4)
        Me.pnlH4b.Controls.Add(Me.optH4b_1)
        Me.pnlH4b.Controls.Add(Me.optH4b_3)
        Me.pnlH4b.Controls.Add(Me.optH4b_2)
        Me.pnlH4b.Enabled = False
        Me.pnlH4b.Location = New System.Drawing.Point(37, 305)
        Me.pnlH4b.Name = "pnlH4b"
        Me.pnlH4b.Size = New System.Drawing.Size(656, 22)
        Me.pnlH4b.TabIndex = 12
        '
        'optH4b_5
        '
        Me.optH4b_5.AutoSize = True
        Me.optH4b_5.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_5.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_5.Location = New System.Drawing.Point(541, 1)
        Me.optH4b_5.Name = "optH4b_5"
        Me.optH4b_5.Size = New System.Drawing.Size(108, 17)
        Me.optH4b_5.TabIndex = 9
        Me.optH4b_5.Text = "5. 2001ml이상"
        Me.optH4b_5.UseVisualStyleBackColor = False
        '
        'optH4b_0
        '
        Me.optH4b_0.AutoSize = True
        Me.optH4b_0.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_0.Checked = True
        Me.optH4b_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_0.Location = New System.Drawing.Point(2, 1)
        Me.optH4b_0.Name = "optH4b_0"
        Me.optH4b_0.Size = New System.Drawing.Size(66, 17)
        Me.optH4b_0.TabIndex = 3
        Me.optH4b_0.TabStop = True
        Me.optH4b_0.Text = "0. 없음"
        Me.optH4b_0.UseVisualStyleBackColor = False
        '
        'optH4b_4
        '
        Me.optH4b_4.AutoSize = True
        Me.optH4b_4.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_4.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_4.Location = New System.Drawing.Point(415, 1)
        Me.optH4b_4.Name = "optH4b_4"
        Me.optH4b_4.Size = New System.Drawing.Size(120, 17)
        Me.optH4b_4.TabIndex = 8
        Me.optH4b_4.Text = "4. 1501~2000ml"
        Me.optH4b_4.UseVisualStyleBackColor = False
        '
        'optH4b_1
        '
        Me.optH4b_1.AutoSize = True
        Me.optH4b_1.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_1.Location = New System.Drawing.Point(74, 1)
        Me.optH4b_1.Name = "optH4b_1"
        Me.optH4b_1.Size = New System.Drawing.Size(92, 17)
        Me.optH4b_1.TabIndex = 4
        Me.optH4b_1.Text = "1. 1~500ml"
        Me.optH4b_1.UseVisualStyleBackColor = False
        '
        'optH4b_3
        '
        Me.optH4b_3.AutoSize = True
        Me.optH4b_3.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_3.Location = New System.Drawing.Point(289, 1)
        Me.optH4b_3.Name = "optH4b_3"
        Me.optH4b_3.Size = New System.Drawing.Size(120, 17)
        Me.optH4b_3.TabIndex = 7
        Me.optH4b_3.Text = "3. 1001~1500ml"
        Me.optH4b_3.UseVisualStyleBackColor = False
        '
        'optH4b_2
        '
        Me.optH4b_2.AutoSize = True
        Me.optH4b_2.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_2.Location = New System.Drawing.Point(170, 1)
        Me.optH4b_2.Name = "optH4b_2"
        Me.optH4b_2.Size = New System.Drawing.Size(113, 17)
        Me.optH4b_2.TabIndex = 6
        Me.optH4b_2.Text = "2. 501~1000ml"
        Me.optH4b_2.UseVisualStyleBackColor = False
        '
        'chkI5_d
        '
        Me.chkI5_d.AutoSize = True
        Me.chkI5_d.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_d.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_d.Location = New System.Drawing.Point(37, 643)
        Me.chkI5_d.Name = "chkI5_d"
        Me.chkI5_d.Size = New System.Drawing.Size(276, 17)
        Me.chkI5_d.TabIndex = 25
        Me.chkI5_d.Text = "d. 피부궤양(욕창 및 울혈성궤양 등) 드레싱"
        Me.chkI5_d.UseVisualStyleBackColor = False
        '
        'LabelX90
        '
        Me.LabelX90.AutoSize = True
        Me.LabelX90.BackColor = System.Drawing.Color.Transparent
        Me.LabelX90.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX90.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX90.ForeColor = System.Drawing.Color.Black
        Me.LabelX90.Location = New System.Drawing.Point(15, 175)
        Me.LabelX90.Name = "LabelX90"
        Me.LabelX90.Size = New System.Drawing.Size(109, 19)
        Me.LabelX90.TabIndex = 199
        Me.LabelX90.Text = "3. 영양섭취 방법"
        '
        'chkI5_c
        '
        Me.chkI5_c.AutoSize = True
        Me.chkI5_c.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_c.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_c.Location = New System.Drawing.Point(373, 622)
        Me.chkI5_c.Name = "chkI5_c"
        Me.chkI5_c.Size = New System.Drawing.Size(249, 17)
        Me.chkI5_c.TabIndex = 24
        Me.chkI5_c.Text = "c. 피부문제를 해결하기 위한 영양공급"
        Me.chkI5_c.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label41.Location = New System.Drawing.Point(20, 287)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(415, 14)
        Me.Label41.TabIndex = 235
        Me.Label41.Text = "b.지난 6일 동안에 정맥 또는 경관으로 섭취한 수분량 (1일 평균)"
        '
        'LabelX102
        '
        Me.LabelX102.AutoSize = True
        Me.LabelX102.BackColor = System.Drawing.Color.Transparent
        Me.LabelX102.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX102.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX102.ForeColor = System.Drawing.Color.Black
        Me.LabelX102.Location = New System.Drawing.Point(15, 533)
        Me.LabelX102.Name = "LabelX102"
        Me.LabelX102.Size = New System.Drawing.Size(269, 19)
        Me.LabelX102.TabIndex = 168
        Me.LabelX102.Text = "4. 피부의 기타문제(해당 항목에 모두 체크)"
        '
        'LabelX93
        '
        Me.LabelX93.AutoSize = True
        Me.LabelX93.BackColor = System.Drawing.Color.Transparent
        Me.LabelX93.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX93.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX93.ForeColor = System.Drawing.Color.Black
        Me.LabelX93.Location = New System.Drawing.Point(15, 219)
        Me.LabelX93.Name = "LabelX93"
        Me.LabelX93.Size = New System.Drawing.Size(191, 19)
        Me.LabelX93.TabIndex = 204
        Me.LabelX93.Text = "4. 정맥 또는 경관을 통한 섭취"
        '
        'chkI5_b
        '
        Me.chkI5_b.AutoSize = True
        Me.chkI5_b.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_b.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_b.Location = New System.Drawing.Point(231, 622)
        Me.chkI5_b.Name = "chkI5_b"
        Me.chkI5_b.Size = New System.Drawing.Size(94, 17)
        Me.chkI5_b.TabIndex = 23
        Me.chkI5_b.Text = "b. 체위변경"
        Me.chkI5_b.UseVisualStyleBackColor = False
        '
        'pnlH4a
        '
        Me.pnlH4a.BackColor = System.Drawing.Color.White
        Me.pnlH4a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlH4a.Controls.Add(Me.optH4a_4)
        Me.pnlH4a.Controls.Add(Me.optH4a_0)
        Me.pnlH4a.Controls.Add(Me.optH4a_3)
        Me.pnlH4a.Controls.Add(Me.optH4a_1)
        Me.pnlH4a.Controls.Add(Me.optH4a_2)
        Me.pnlH4a.Enabled = False
        Me.pnlH4a.Location = New System.Drawing.Point(37, 261)
        Me.pnlH4a.Name = "pnlH4a"
        Me.pnlH4a.Size = New System.Drawing.Size(481, 22)
        Me.pnlH4a.TabIndex = 11
        '
        'optH4a_4
        '
        Me.optH4a_4.AutoSize = True
        Me.optH4a_4.BackColor = System.Drawing.Color.Transparent
        Me.optH4a_4.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4a_4.Location = New System.Drawing.Point(365, 1)
        Me.optH4a_4.Name = "optH4a_4"
        Me.optH4a_4.Size = New System.Drawing.Size(97, 17)
        Me.optH4a_4.TabIndex = 7
        Me.optH4a_4.Text = "4. 76~100%"
        Me.optH4a_4.UseVisualStyleBackColor = False
        '
        'optH4a_0
        '
        Me.optH4a_0.AutoSize = True
        Me.optH4a_0.BackColor = System.Drawing.Color.Transparent
        Me.optH4a_0.Checked = True
        Me.optH4a_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4a_0.Location = New System.Drawing.Point(3, 1)
        Me.optH4a_0.Name = "optH4a_0"
        Me.optH4a_0.Size = New System.Drawing.Size(66, 17)
        Me.optH4a_0.TabIndex = 3
        Me.optH4a_0.TabStop = True
        Me.optH4a_0.Text = "0. 없음"
        Me.optH4a_0.UseVisualStyleBackColor = False
        '
        'optH4a_3
        '
        Me.optH4a_3.AutoSize = True
        Me.optH4a_3.BackColor = System.Drawing.Color.Transparent
        Me.optH4a_3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4a_3.Location = New System.Drawing.Point(268, 1)
        Me.optH4a_3.Name = "optH4a_3"
        Me.optH4a_3.Size = New System.Drawing.Size(90, 17)
        Me.optH4a_3.TabIndex = 6
        Me.optH4a_3.Text = "3. 51~75%"
        Me.optH4a_3.UseVisualStyleBackColor = False
        '
        'optH4a_1
        '
        Me.optH4a_1.AutoSize = True
        Me.optH4a_1.BackColor = System.Drawing.Color.Transparent
        Me.optH4a_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4a_1.Location = New System.Drawing.Point(80, 1)
        Me.optH4a_1.Name = "optH4a_1"
        Me.optH4a_1.Size = New System.Drawing.Size(83, 17)
        Me.optH4a_1.TabIndex = 4
        Me.optH4a_1.Text = "1. 1~25%"
        Me.optH4a_1.UseVisualStyleBackColor = False
        '
        'optH4a_2
        '
        Me.optH4a_2.AutoSize = True
        Me.optH4a_2.BackColor = System.Drawing.Color.Transparent
        Me.optH4a_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4a_2.Location = New System.Drawing.Point(171, 1)
        Me.optH4a_2.Name = "optH4a_2"
        Me.optH4a_2.Size = New System.Drawing.Size(90, 17)
        Me.optH4a_2.TabIndex = 5
        Me.optH4a_2.Text = "2. 26~50%"
        Me.optH4a_2.UseVisualStyleBackColor = False
        '
        'chkI4_a
        '
        Me.chkI4_a.AutoSize = True
        Me.chkI4_a.BackColor = System.Drawing.Color.Transparent
        Me.chkI4_a.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI4_a.Location = New System.Drawing.Point(37, 555)
        Me.chkI4_a.Name = "chkI4_a"
        Me.chkI4_a.Size = New System.Drawing.Size(135, 17)
        Me.chkI4_a.TabIndex = 17
        Me.chkI4_a.Text = "a. 2도 이상의 화상"
        Me.chkI4_a.UseVisualStyleBackColor = False
        '
        'LabelX94
        '
        Me.LabelX94.AutoSize = True
        Me.LabelX94.BackColor = System.Drawing.Color.Transparent
        Me.LabelX94.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX94.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX94.ForeColor = System.Drawing.Color.Blue
        Me.LabelX94.Location = New System.Drawing.Point(208, 220)
        Me.LabelX94.Name = "LabelX94"
        Me.LabelX94.Size = New System.Drawing.Size(354, 19)
        Me.LabelX94.TabIndex = 205
        Me.LabelX94.Text = "(☞ `3. 영양섭취 방법`중 하나라도 `1. 예`인 경우만 응답)"
        '
        'chkI5_a
        '
        Me.chkI5_a.AutoSize = True
        Me.chkI5_a.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_a.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_a.Location = New System.Drawing.Point(37, 622)
        Me.chkI5_a.Name = "chkI5_a"
        Me.chkI5_a.Size = New System.Drawing.Size(197, 17)
        Me.chkI5_a.TabIndex = 22
        Me.chkI5_a.Text = "a. 압력을 줄여주는 도구 사용"
        Me.chkI5_a.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label40.Location = New System.Drawing.Point(20, 241)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(462, 14)
        Me.Label40.TabIndex = 233
        Me.Label40.Text = "a. 지난 6일 동안에 정맥 또는 경관으로 섭취한 칼로리의 비율 (1일평균)"
        '
        'chkI4_b
        '
        Me.chkI4_b.AutoSize = True
        Me.chkI4_b.BackColor = System.Drawing.Color.Transparent
        Me.chkI4_b.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI4_b.Location = New System.Drawing.Point(231, 555)
        Me.chkI4_b.Name = "chkI4_b"
        Me.chkI4_b.Size = New System.Drawing.Size(141, 17)
        Me.chkI4_b.TabIndex = 18
        Me.chkI4_b.Text = "b. 개방성 피부병변 "
        Me.chkI4_b.UseVisualStyleBackColor = False
        '
        'Group1Panel
        '
        Me.Group1Panel.BackColor = System.Drawing.Color.White
        Me.Group1Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Group1Panel.Controls.Add(Me.optH1_1)
        Me.Group1Panel.Controls.Add(Me.optH1_0)
        Me.Group1Panel.Location = New System.Drawing.Point(269, 20)
        Me.Group1Panel.Name = "pnlH1"
        Me.Group1Panel.Size = New System.Drawing.Size(153, 22)
        Me.Group1Panel.TabIndex = 1
        '
        'optH1_1
        '
        Me.optH1_1.AutoSize = True
        Me.optH1_1.BackColor = System.Drawing.Color.Transparent
        Me.optH1_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH1_1.Location = New System.Drawing.Point(92, 1)
        Me.optH1_1.Name = "optH1_1"
        Me.optH1_1.Size = New System.Drawing.Size(53, 17)
        Me.optH1_1.TabIndex = 4
        Me.optH1_1.Text = "1. 예"
        Me.optH1_1.UseVisualStyleBackColor = False
        '
        'optH1_0
        '
        Me.optH1_0.AutoSize = True
        Me.optH1_0.BackColor = System.Drawing.Color.Transparent
        Me.optH1_0.Checked = True
        Me.optH1_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH1_0.Location = New System.Drawing.Point(3, 1)
        Me.optH1_0.Name = "optH1_0"
        Me.optH1_0.Size = New System.Drawing.Size(79, 17)
        Me.optH1_0.TabIndex = 3
        Me.optH1_0.TabStop = True
        Me.optH1_0.Text = "0. 아니오"
        Me.optH1_0.UseVisualStyleBackColor = False
        '
        'LabelX104
        '
        Me.LabelX104.AutoSize = True
        Me.LabelX104.BackColor = System.Drawing.Color.Transparent
        Me.LabelX104.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX104.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX104.ForeColor = System.Drawing.Color.Black
        Me.LabelX104.Location = New System.Drawing.Point(15, 599)
        Me.LabelX104.Name = "LabelX104"
        Me.LabelX104.Size = New System.Drawing.Size(300, 19)
        Me.LabelX104.TabIndex = 176
        Me.LabelX104.Text = "5. 피부문제에 대한 처치(해당 항목에 모두 체크)"
        '
        'pnlH3b
        '
        Me.pnlH3b.BackColor = System.Drawing.Color.White
        Me.pnlH3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlH3b.Controls.Add(Me.optH3b1_1)
        Me.pnlH3b.Controls.Add(Me.optH3b1_0)
        Me.pnlH3b.Location = New System.Drawing.Point(329, 196)
        Me.pnlH3b.Name = "pnlH3b"
        Me.pnlH3b.Size = New System.Drawing.Size(153, 22)
        Me.pnlH3b.TabIndex = 10
        '
        'optH3b1_1
        '
        Me.optH3b1_1.AutoSize = True
        Me.optH3b1_1.BackColor = System.Drawing.Color.Transparent
        Me.optH3b1_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH3b1_1.Location = New System.Drawing.Point(92, 1)
        Me.optH3b1_1.Name = "optH3b1_1"
        Me.optH3b1_1.Size = New System.Drawing.Size(53, 17)
        Me.optH3b1_1.TabIndex = 4
        Me.optH3b1_1.Text = "1. 예"
        Me.optH3b1_1.UseVisualStyleBackColor = False
        '
        'optH3b1_0
        '
        Me.optH3b1_0.AutoSize = True
        Me.optH3b1_0.BackColor = System.Drawing.Color.Transparent
        Me.optH3b1_0.Checked = True
        Me.optH3b1_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH3b1_0.Location = New System.Drawing.Point(3, 1)
        Me.optH3b1_0.Name = "optH3b1_0"
        Me.optH3b1_0.Size = New System.Drawing.Size(79, 17)
        Me.optH3b1_0.TabIndex = 3
        Me.optH3b1_0.TabStop = True
        Me.optH3b1_0.Text = "0. 아니오"
        Me.optH3b1_0.UseVisualStyleBackColor = False
        '
        'CheckI4_e
        '
        Me.CheckI4_e.AutoSize = True
        Me.CheckI4_e.BackColor = System.Drawing.Color.Transparent
        Me.CheckI4_e.Checked = True
        Me.CheckI4_e.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckI4_e.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckI4_e.Location = New System.Drawing.Point(373, 576)
        Me.CheckI4_e.Name = "chkI4_e"
        Me.CheckI4_e.Size = New System.Drawing.Size(124, 17)
        Me.CheckI4_e.TabIndex = 21
        Me.CheckI4_e.Text = "e. 해당사항 없음"
        Me.CheckI4_e.UseVisualStyleBackColor = False
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.White
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.optH21a_1)
        Me.Panel28.Controls.Add(Me.optH21a_0)
        Me.Panel28.Location = New System.Drawing.Point(392, 45)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(153, 22)
        Me.Panel28.TabIndex = 2
        '
        'optH21a_1
        '
        Me.optH21a_1.AutoSize = True
        Me.optH21a_1.BackColor = System.Drawing.Color.Transparent
        Me.optH21a_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH21a_1.Location = New System.Drawing.Point(92, 1)
        Me.optH21a_1.Name = "optH21a_1"
        Me.optH21a_1.Size = New System.Drawing.Size(53, 17)
        Me.optH21a_1.TabIndex = 4
        Me.optH21a_1.Text = "1. 예"
        Me.optH21a_1.UseVisualStyleBackColor = False
        '
        'optH21a_0
        '
        Me.optH21a_0.AutoSize = True
        Me.optH21a_0.BackColor = System.Drawing.Color.Transparent
        Me.optH21a_0.Checked = True
        Me.optH21a_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH21a_0.Location = New System.Drawing.Point(3, 1)
        Me.optH21a_0.Name = "optH21a_0"
        Me.optH21a_0.Size = New System.Drawing.Size(79, 17)
        Me.optH21a_0.TabIndex = 3
        Me.optH21a_0.TabStop = True
        Me.optH21a_0.Text = "0. 아니오"
        Me.optH21a_0.UseVisualStyleBackColor = False
        '
        'chkI4_d
        '
        Me.chkI4_d.AutoSize = True
        Me.chkI4_d.BackColor = System.Drawing.Color.Transparent
        Me.chkI4_d.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI4_d.Location = New System.Drawing.Point(231, 576)
        Me.chkI4_d.Name = "chkI4_d"
        Me.chkI4_d.Size = New System.Drawing.Size(98, 17)
        Me.chkI4_d.TabIndex = 20
        Me.chkI4_d.Text = "d. 발의 감염"
        Me.chkI4_d.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label39.Location = New System.Drawing.Point(126, 200)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(81, 14)
        Me.Label39.TabIndex = 231
        Me.Label39.Text = "b. 경관영양"
        '
        'chkI4_c
        '
        Me.chkI4_c.AutoSize = True
        Me.chkI4_c.BackColor = System.Drawing.Color.Transparent
        Me.chkI4_c.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI4_c.Location = New System.Drawing.Point(37, 576)
        Me.chkI4_c.Name = "chkI4_c"
        Me.chkI4_c.Size = New System.Drawing.Size(98, 17)
        Me.chkI4_c.TabIndex = 19
        Me.chkI4_c.Text = "c. 수술 창상"
        Me.chkI4_c.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label33.Location = New System.Drawing.Point(126, 49)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(264, 14)
        Me.Label33.TabIndex = 218
        Me.Label33.Text = "a. 환자평가표 작성기간에 체중 측정여부"
        '
        'Group3aPanel
        '
        Me.Group3aPanel.BackColor = System.Drawing.Color.White
        Me.Group3aPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Group3aPanel.Controls.Add(Me.optH3a_1)
        Me.Group3aPanel.Controls.Add(Me.optH3a_0)
        Me.Group3aPanel.Location = New System.Drawing.Point(329, 170)
        Me.Group3aPanel.Name = "pnlH3a"
        Me.Group3aPanel.Size = New System.Drawing.Size(153, 22)
        Me.Group3aPanel.TabIndex = 9
        '
        'optH3a_1
        '
        Me.optH3a_1.AutoSize = True
        Me.optH3a_1.BackColor = System.Drawing.Color.Transparent
        Me.optH3a_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH3a_1.Location = New System.Drawing.Point(92, 1)
        Me.optH3a_1.Name = "optH3a_1"
        Me.optH3a_1.Size = New System.Drawing.Size(53, 17)
        Me.optH3a_1.TabIndex = 4
        Me.optH3a_1.Text = "1. 예"
        Me.optH3a_1.UseVisualStyleBackColor = False
        '
        'optH3a_0
        '
        Me.optH3a_0.AutoSize = True
        Me.optH3a_0.BackColor = System.Drawing.Color.Transparent
        Me.optH3a_0.Checked = True
        Me.optH3a_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH3a_0.Location = New System.Drawing.Point(3, 1)
        Me.optH3a_0.Name = "optH3a_0"
        Me.optH3a_0.Size = New System.Drawing.Size(79, 17)
        Me.optH3a_0.TabIndex = 3
        Me.optH3a_0.TabStop = True
        Me.optH3a_0.Text = "0. 아니오"
        Me.optH3a_0.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label34.Location = New System.Drawing.Point(348, 74)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(109, 14)
        Me.Label34.TabIndex = 220
        Me.Label34.Text = "Kg  b-2. 측정일"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label38.Location = New System.Drawing.Point(126, 174)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(197, 14)
        Me.Label38.TabIndex = 229
        Me.Label38.Text = "a. 정맥영양을 하고 있습니까?"
        '
        'Group22Panel
        '
        Me.Group22Panel.BackColor = System.Drawing.Color.White
        Me.Group22Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Group22Panel.Controls.Add(Me.optH22_2)
        Me.Group22Panel.Controls.Add(Me.optH22_0)
        Me.Group22Panel.Controls.Add(Me.optH22_1)
        Me.Group22Panel.Location = New System.Drawing.Point(196, 96)
        Me.Group22Panel.Name = "pnlH22"
        Me.Group22Panel.Size = New System.Drawing.Size(254, 22)
        Me.Group22Panel.TabIndex = 5
        '
        'optH22_2
        '
        Me.optH22_2.AutoSize = True
        Me.optH22_2.BackColor = System.Drawing.Color.Transparent
        Me.optH22_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH22_2.Location = New System.Drawing.Point(157, 3)
        Me.optH22_2.Name = "optH22_2"
        Me.optH22_2.Size = New System.Drawing.Size(92, 17)
        Me.optH22_2.TabIndex = 5
        Me.optH22_2.Text = "2. 확인불가"
        Me.optH22_2.UseVisualStyleBackColor = False
        '
        'optH22_0
        '
        Me.optH22_0.AutoSize = True
        Me.optH22_0.BackColor = System.Drawing.Color.Transparent
        Me.optH22_0.Checked = True
        Me.optH22_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH22_0.Location = New System.Drawing.Point(3, 2)
        Me.optH22_0.Name = "optH22_0"
        Me.optH22_0.Size = New System.Drawing.Size(79, 17)
        Me.optH22_0.TabIndex = 3
        Me.optH22_0.TabStop = True
        Me.optH22_0.Text = "0. 아니오"
        Me.optH22_0.UseVisualStyleBackColor = False
        '
        'optH22_1
        '
        Me.optH22_1.AutoSize = True
        Me.optH22_1.BackColor = System.Drawing.Color.Transparent
        Me.optH22_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH22_1.Location = New System.Drawing.Point(92, 2)
        Me.optH22_1.Name = "optH22_1"
        Me.optH22_1.Size = New System.Drawing.Size(53, 17)
        Me.optH22_1.TabIndex = 4
        Me.optH22_1.Text = "1. 예"
        Me.optH22_1.UseVisualStyleBackColor = False
        '
        'H23bDateTimeInput
        '
        Me.H23bDateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.H23bDateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.H23bDateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.H23bDateTimeInput.Enabled = False
        Me.H23bDateTimeInput.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.H23bDateTimeInput.ForeColor = System.Drawing.Color.Red
        Me.H23bDateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.H23bDateTimeInput.IsPopupCalendarOpen = False
        Me.H23bDateTimeInput.Location = New System.Drawing.Point(459, 145)
        '
        '
        '
        Me.H23bDateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H23bDateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.H23bDateTimeInput.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.H23bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.H23bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.H23bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.H23bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.H23bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.H23bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.H23bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H23bDateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.H23bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.H23bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.H23bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.H23bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H23bDateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.H23bDateTimeInput.Name = "dtiH23b_2"
        Me.H23bDateTimeInput.Size = New System.Drawing.Size(108, 22)
        Me.H23bDateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.H23bDateTimeInput.TabIndex = 8
        '
        'LabelX11
        '
        Me.LabelX11.AutoSize = True
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX11.ForeColor = System.Drawing.Color.Black
        Me.LabelX11.Location = New System.Drawing.Point(15, 124)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(91, 19)
        Me.LabelX11.TabIndex = 222
        Me.LabelX11.Text = "2-3. 키(신장)"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label37.Location = New System.Drawing.Point(349, 149)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(112, 14)
        Me.Label37.TabIndex = 227
        Me.Label37.Text = "cm  b-2. 측정일"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label35.Location = New System.Drawing.Point(126, 125)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 14)
        Me.Label35.TabIndex = 223
        Me.Label35.Text = "a. 키 측정여부"
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.White
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.optH23a_1)
        Me.Panel30.Controls.Add(Me.optH23a_0)
        Me.Panel30.Location = New System.Drawing.Point(289, 121)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(153, 22)
        Me.Panel30.TabIndex = 6
        '
        'optH23a_1
        '
        Me.optH23a_1.AutoSize = True
        Me.optH23a_1.BackColor = System.Drawing.Color.Transparent
        Me.optH23a_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH23a_1.Location = New System.Drawing.Point(92, 1)
        Me.optH23a_1.Name = "optH23a_1"
        Me.optH23a_1.Size = New System.Drawing.Size(53, 17)
        Me.optH23a_1.TabIndex = 4
        Me.optH23a_1.Text = "1. 예"
        Me.optH23a_1.UseVisualStyleBackColor = False
        '
        'optH23a_0
        '
        Me.optH23a_0.AutoSize = True
        Me.optH23a_0.BackColor = System.Drawing.Color.Transparent
        Me.optH23a_0.Checked = True
        Me.optH23a_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH23a_0.Location = New System.Drawing.Point(3, 1)
        Me.optH23a_0.Name = "optH23a_0"
        Me.optH23a_0.Size = New System.Drawing.Size(79, 17)
        Me.optH23a_0.TabIndex = 3
        Me.optH23a_0.TabStop = True
        Me.optH23a_0.Text = "0. 아니오"
        Me.optH23a_0.UseVisualStyleBackColor = False
        '
        'tabiHI
        '
        Me.tabiHI.AttachedControl = Me.pnlMain_HI
        Me.tabiHI.Name = "tabiHI"
        Me.tabiHI.Text = "H.영양/I.피부"
        '
        'pnlMain_BC
        '
        '
        '
        '
        Me.pnlMain_BC.AutoScroll = True
        Me.pnlMain_BC.Controls.Add(Me.ltxtNextYmd_GDS)
        Me.pnlMain_BC.Controls.Add(Me.ltxtNextYmd_CDR)
        Me.pnlMain_BC.Controls.Add(Me.ltxtNextYmd_MMSE)
        Me.pnlMain_BC.Controls.Add(Me.pnlC3)
        Me.pnlMain_BC.Controls.Add(Me.pnlC2)
        Me.pnlMain_BC.Controls.Add(Me.btnC5)
        Me.pnlMain_BC.Controls.Add(Me.LabelX23)
        Me.pnlMain_BC.Controls.Add(Me.Label20)
        Me.pnlMain_BC.Controls.Add(Me.SectionB2Panel)
        Me.pnlMain_BC.Controls.Add(Me.Label13)
        Me.pnlMain_BC.Controls.Add(Me.Label9)
        Me.pnlMain_BC.Controls.Add(Me.SectionB1Panel)
        Me.pnlMain_BC.Controls.Add(Me.btnC7d)
        Me.pnlMain_BC.Controls.Add(Me.LabelX44)
        Me.pnlMain_BC.Controls.Add(Me.btnC7b)
        Me.pnlMain_BC.Controls.Add(Me.LabelX46)
        Me.pnlMain_BC.Controls.Add(Me.btnC6b)
        Me.pnlMain_BC.Controls.Add(Me.LabelX45)
        Me.pnlMain_BC.Controls.Add(Me.C7bLink)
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
        Me.pnlMain_BC.Controls.Add(Me.SpreadC5)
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
        Me.pnlMain_BC.Size = New System.Drawing.Size(904, 774)
        '
        '
        '
        Me.pnlMain_BC.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlMain_BC.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlMain_BC.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pnlMain_BC.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnlMain_BC.Style.GradientAngle = 90
        Me.pnlMain_BC.TabIndex = 5
        Me.pnlMain_BC.TabItem = Me.tabiBC
        '
        'ltxtNextYmd_GDS
        '
        Me.ltxtNextYmd_GDS.BackColor = System.Drawing.Color.Transparent
        Me.ltxtNextYmd_GDS.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.ltxtNextYmd_GDS.LabelBackColor = System.Drawing.Color.Transparent
        Me.ltxtNextYmd_GDS.LabelFont = New System.Drawing.Font("굴림", 10.0!)
        Me.ltxtNextYmd_GDS.LabelForeColor = System.Drawing.SystemColors.ControlText
        Me.ltxtNextYmd_GDS.LabelText = "다음검사일"
        Me.ltxtNextYmd_GDS.LabelWidth = 75
        Me.ltxtNextYmd_GDS.Location = New System.Drawing.Point(577, 691)
        Me.ltxtNextYmd_GDS.MaximumSize = New System.Drawing.Size(999, 24)
        Me.ltxtNextYmd_GDS.MinimumSize = New System.Drawing.Size(20, 24)
        Me.ltxtNextYmd_GDS.Name = "ltxtNextYmd_GDS"
        Me.ltxtNextYmd_GDS.ReadOnly = True
        Me.ltxtNextYmd_GDS.Size = New System.Drawing.Size(169, 24)
        Me.ltxtNextYmd_GDS.TabIndex = 246
        Me.ltxtNextYmd_GDS.TextBackColor = System.Drawing.SystemColors.Window
        Me.ltxtNextYmd_GDS.TextFont = New System.Drawing.Font("굴림", 10.0!)
        Me.ltxtNextYmd_GDS.TextForeColor = System.Drawing.Color.Green
        '
        'ltxtNextYmd_CDR
        '
        Me.ltxtNextYmd_CDR.BackColor = System.Drawing.Color.Transparent
        Me.ltxtNextYmd_CDR.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.ltxtNextYmd_CDR.LabelBackColor = System.Drawing.Color.Transparent
        Me.ltxtNextYmd_CDR.LabelFont = New System.Drawing.Font("굴림", 10.0!)
        Me.ltxtNextYmd_CDR.LabelForeColor = System.Drawing.SystemColors.ControlText
        Me.ltxtNextYmd_CDR.LabelText = "다음검사일"
        Me.ltxtNextYmd_CDR.LabelWidth = 75
        Me.ltxtNextYmd_CDR.Location = New System.Drawing.Point(577, 645)
        Me.ltxtNextYmd_CDR.MaximumSize = New System.Drawing.Size(999, 24)
        Me.ltxtNextYmd_CDR.MinimumSize = New System.Drawing.Size(20, 24)
        Me.ltxtNextYmd_CDR.Name = "ltxtNextYmd_CDR"
        Me.ltxtNextYmd_CDR.ReadOnly = True
        Me.ltxtNextYmd_CDR.Size = New System.Drawing.Size(169, 24)
        Me.ltxtNextYmd_CDR.TabIndex = 245
        Me.ltxtNextYmd_CDR.TextBackColor = System.Drawing.SystemColors.Window
        Me.ltxtNextYmd_CDR.TextFont = New System.Drawing.Font("굴림", 10.0!)
        Me.ltxtNextYmd_CDR.TextForeColor = System.Drawing.Color.Green
        '
        'ltxtNextYmd_MMSE
        '
        Me.ltxtNextYmd_MMSE.BackColor = System.Drawing.Color.Transparent
        Me.ltxtNextYmd_MMSE.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.ltxtNextYmd_MMSE.LabelBackColor = System.Drawing.Color.Transparent
        Me.ltxtNextYmd_MMSE.LabelFont = New System.Drawing.Font("굴림", 10.0!)
        Me.ltxtNextYmd_MMSE.LabelForeColor = System.Drawing.SystemColors.ControlText
        Me.ltxtNextYmd_MMSE.LabelText = "다음검사일"
        Me.ltxtNextYmd_MMSE.LabelWidth = 75
        Me.ltxtNextYmd_MMSE.Location = New System.Drawing.Point(577, 588)
        Me.ltxtNextYmd_MMSE.MaximumSize = New System.Drawing.Size(999, 24)
        Me.ltxtNextYmd_MMSE.MinimumSize = New System.Drawing.Size(20, 24)
        Me.ltxtNextYmd_MMSE.Name = "ltxtNextYmd_MMSE"
        Me.ltxtNextYmd_MMSE.ReadOnly = True
        Me.ltxtNextYmd_MMSE.Size = New System.Drawing.Size(169, 24)
        Me.ltxtNextYmd_MMSE.TabIndex = 244
        Me.ltxtNextYmd_MMSE.TextBackColor = System.Drawing.SystemColors.Window
        Me.ltxtNextYmd_MMSE.TextFont = New System.Drawing.Font("굴림", 10.0!)
        Me.ltxtNextYmd_MMSE.TextForeColor = System.Drawing.Color.Green
        '
        'pnlC3
        '
        Me.pnlC3.BackColor = System.Drawing.Color.White
        Me.pnlC3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlC3.Controls.Add(Me.optC3_3)
        Me.pnlC3.Controls.Add(Me.optC3_0)
        Me.pnlC3.Controls.Add(Me.optC3_2)
        Me.pnlC3.Controls.Add(Me.optC3_1)
        Me.pnlC3.Location = New System.Drawing.Point(27, 216)
        Me.pnlC3.Name = "pnlC3"
        Me.pnlC3.Size = New System.Drawing.Size(660, 24)
        Me.pnlC3.TabIndex = 5
        '
        'optC3_3
        '
        Me.optC3_3.AutoSize = True
        Me.optC3_3.BackColor = System.Drawing.Color.Transparent
        Me.optC3_3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC3_3.Location = New System.Drawing.Point(388, 2)
        Me.optC3_3.Name = "optC3_3"
        Me.optC3_3.Size = New System.Drawing.Size(213, 18)
        Me.optC3_3.TabIndex = 6
        Me.optC3_3.Text = "3. 거의/전혀 이해시키지 못함"
        Me.optC3_3.UseVisualStyleBackColor = False
        '
        'optC3_0
        '
        Me.optC3_0.AutoSize = True
        Me.optC3_0.BackColor = System.Drawing.Color.Transparent
        Me.optC3_0.Checked = True
        Me.optC3_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC3_0.Location = New System.Drawing.Point(3, 2)
        Me.optC3_0.Name = "optC3_0"
        Me.optC3_0.Size = New System.Drawing.Size(99, 18)
        Me.optC3_0.TabIndex = 3
        Me.optC3_0.TabStop = True
        Me.optC3_0.Text = "0. 이해시킴"
        Me.optC3_0.UseVisualStyleBackColor = False
        '
        'optC3_2
        '
        Me.optC3_2.AutoSize = True
        Me.optC3_2.BackColor = System.Drawing.Color.Transparent
        Me.optC3_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC3_2.Location = New System.Drawing.Point(250, 2)
        Me.optC3_2.Name = "optC3_2"
        Me.optC3_2.Size = New System.Drawing.Size(132, 18)
        Me.optC3_2.TabIndex = 5
        Me.optC3_2.Text = "2. 가끔 이해시킴"
        Me.optC3_2.UseVisualStyleBackColor = False
        '
        'optC3_1
        '
        Me.optC3_1.AutoSize = True
        Me.optC3_1.BackColor = System.Drawing.Color.Transparent
        Me.optC3_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC3_1.Location = New System.Drawing.Point(103, 2)
        Me.optC3_1.Name = "optC3_1"
        Me.optC3_1.Size = New System.Drawing.Size(146, 18)
        Me.optC3_1.TabIndex = 4
        Me.optC3_1.Text = "1. 대부분 이해시킴"
        Me.optC3_1.UseVisualStyleBackColor = False
        '
        'pnlC2
        '
        Me.pnlC2.BackColor = System.Drawing.Color.White
        Me.pnlC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlC2.Controls.Add(Me.optC2_3)
        Me.pnlC2.Controls.Add(Me.optC2_0)
        Me.pnlC2.Controls.Add(Me.optC2_2)
        Me.pnlC2.Controls.Add(Me.optC2_1)
        Me.pnlC2.Location = New System.Drawing.Point(27, 151)
        Me.pnlC2.Name = "pnlC2"
        Me.pnlC2.Size = New System.Drawing.Size(660, 45)
        Me.pnlC2.TabIndex = 4
        '
        'optC2_3
        '
        Me.optC2_3.AutoSize = True
        Me.optC2_3.BackColor = System.Drawing.Color.Transparent
        Me.optC2_3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC2_3.Location = New System.Drawing.Point(324, 23)
        Me.optC2_3.Name = "optC2_3"
        Me.optC2_3.Size = New System.Drawing.Size(207, 18)
        Me.optC2_3.TabIndex = 6
        Me.optC2_3.Text = "3. 인식기술이 심하게 손상됨"
        Me.optC2_3.UseVisualStyleBackColor = False
        '
        'optC2_0
        '
        Me.optC2_0.AutoSize = True
        Me.optC2_0.BackColor = System.Drawing.Color.Transparent
        Me.optC2_0.Checked = True
        Me.optC2_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC2_0.Location = New System.Drawing.Point(3, 2)
        Me.optC2_0.Name = "optC2_0"
        Me.optC2_0.Size = New System.Drawing.Size(320, 18)
        Me.optC2_0.TabIndex = 3
        Me.optC2_0.TabStop = True
        Me.optC2_0.Text = "0. 스스로 일관성 있고 합리적인 의사결정을 함"
        Me.optC2_0.UseVisualStyleBackColor = False
        '
        'optC2_2
        '
        Me.optC2_2.AutoSize = True
        Me.optC2_2.BackColor = System.Drawing.Color.Transparent
        Me.optC2_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC2_2.Location = New System.Drawing.Point(3, 23)
        Me.optC2_2.Name = "optC2_2"
        Me.optC2_2.Size = New System.Drawing.Size(193, 18)
        Me.optC2_2.TabIndex = 5
        Me.optC2_2.Text = "2. 인식기술이 다소 손상됨"
        Me.optC2_2.UseVisualStyleBackColor = False
        '
        'optC2_1
        '
        Me.optC2_1.AutoSize = True
        Me.optC2_1.BackColor = System.Drawing.Color.Transparent
        Me.optC2_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC2_1.Location = New System.Drawing.Point(324, 2)
        Me.optC2_1.Name = "optC2_1"
        Me.optC2_1.Size = New System.Drawing.Size(315, 18)
        Me.optC2_1.TabIndex = 4
        Me.optC2_1.Text = "1. 새로운 상황에서만 의사결정의 어려움 있음"
        Me.optC2_1.UseVisualStyleBackColor = False
        '
        'btnC5
        '
        Me.btnC5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnC5.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnC5.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.btnC5.Location = New System.Drawing.Point(283, 267)
        Me.btnC5.Name = "btnC5"
        Me.btnC5.Size = New System.Drawing.Size(25, 23)
        Me.btnC5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnC5.Symbol = ChrW(&HF002)
        Me.btnC5.SymbolSize = 13.0!
        Me.btnC5.TabIndex = 243
        Me.btnC5.TabStop = False
        Me.btnC5.Tag = "Select"
        Me.btnC5.TextColor = System.Drawing.Color.White
        '
        'LabelX23
        '
        Me.LabelX23.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX23.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX23.FontBold = True
        Me.LabelX23.ForeColor = System.Drawing.Color.Blue
        Me.LabelX23.Location = New System.Drawing.Point(1, 1)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(902, 16)
        Me.LabelX23.TabIndex = 165
        Me.LabelX23.Text = "  B. 의 식 상 태"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label20.Location = New System.Drawing.Point(28, 694)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(180, 14)
        Me.Label20.TabIndex = 242
        Me.Label20.Text = "d. 검사를 실시한 경우 기재"
        '
        'SectionB2Panel
        '
        Me.SectionB2Panel.BackColor = System.Drawing.Color.White
        Me.SectionB2Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SectionB2Panel.Controls.Add(Me.optB2_2)
        Me.SectionB2Panel.Controls.Add(Me.optB2_0)
        Me.SectionB2Panel.Controls.Add(Me.optB2_1)
        Me.SectionB2Panel.Location = New System.Drawing.Point(71, 42)
        Me.SectionB2Panel.Name = "pnlB2"
        Me.SectionB2Panel.Size = New System.Drawing.Size(616, 46)
        Me.SectionB2Panel.TabIndex = 2
        '
        'optB2_2
        '
        Me.optB2_2.AutoSize = True
        Me.optB2_2.BackColor = System.Drawing.Color.Transparent
        Me.optB2_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optB2_2.Location = New System.Drawing.Point(3, 24)
        Me.optB2_2.Name = "optB2_2"
        Me.optB2_2.Size = New System.Drawing.Size(460, 18)
        Me.optB2_2.TabIndex = 5
        Me.optB2_2.Text = "2. 섬망 증상이 있으나, 지난 7일 이내에 발생하였거나 악화되고 있음"
    End Sub

End Class
End Namespace
