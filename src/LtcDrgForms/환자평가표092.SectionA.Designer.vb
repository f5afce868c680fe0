Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        Me.pnlMain_A.Controls.Add(Me.Label1)
        Me.pnlMain_A.Controls.Add(Me.LabelX3)
        Me.pnlMain_A.Controls.Add(Me.SectionA8Panel)
        Me.pnlMain_A.Controls.Add(Me.SectionA7Panel)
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
        Me.pnlMain_A.Size = New System.Drawing.Size(904, 774)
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
        Me.btnEraseNur.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnEraseNur.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEraseNur.Location = New System.Drawing.Point(609, 669)
        Me.btnEraseNur.Name = "btnEraseNur"
        Me.btnEraseNur.Size = New System.Drawing.Size(45, 44)
        Me.btnEraseNur.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnEraseNur.Symbol = ""
        Me.btnEraseNur.SymbolSize = 13.0!
        Me.btnEraseNur.TabIndex = 239
        Me.btnEraseNur.Text = "지우기"
        Me.btnEraseNur.Visible = False
        '
        'btnEraseDoc
        '
        Me.btnEraseDoc.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEraseDoc.BackColor = System.Drawing.Color.Transparent
        Me.btnEraseDoc.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnEraseDoc.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEraseDoc.Location = New System.Drawing.Point(467, 669)
        Me.btnEraseDoc.Name = "btnEraseDoc"
        Me.btnEraseDoc.Size = New System.Drawing.Size(45, 44)
        Me.btnEraseDoc.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnEraseDoc.Symbol = ""
        Me.btnEraseDoc.SymbolSize = 13.0!
        Me.btnEraseDoc.TabIndex = 238
        Me.btnEraseDoc.Text = "지우기"
        Me.btnEraseDoc.Visible = False
        '
        'LabelX7
        '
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
        '
        'btnA9
        '
        Me.btnA9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnA9.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnA9.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnA9.Location = New System.Drawing.Point(68, 182)
        Me.btnA9.Name = "btnA9"
        Me.btnA9.Size = New System.Drawing.Size(25, 23)
        Me.btnA9.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnA9.Symbol = ChrW(&HF002)
        Me.btnA9.SymbolSize = 13.0!
        Me.btnA9.TabIndex = 236
        Me.btnA9.TabStop = False
        Me.btnA9.Tag = "Select"
        Me.btnA9.TextColor = System.Drawing.Color.White
        '
        'txtA9L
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
        Me.pnlA10.Controls.Add(Me.A10dPanel)
        Me.pnlA10.Controls.Add(Me.A10cPanel)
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
        'A10dPanel
        '
        Me.A10dPanel.BackColor = System.Drawing.Color.White
        Me.A10dPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A10dPanel.Controls.Add(Me.optA10d_0)
        Me.A10dPanel.Controls.Add(Me.optA10d_1)
        Me.A10dPanel.Location = New System.Drawing.Point(627, 23)
        Me.A10dPanel.Name = "pnlA10d"
        Me.A10dPanel.Size = New System.Drawing.Size(153, 21)
        Me.A10dPanel.TabIndex = 9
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
        'A10cPanel
        '
        Me.A10cPanel.BackColor = System.Drawing.Color.White
        Me.A10cPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A10cPanel.Controls.Add(Me.optA10c_0)
        Me.A10cPanel.Controls.Add(Me.optA10c_1)
        Me.A10cPanel.Location = New System.Drawing.Point(229, 23)
        Me.A10cPanel.Name = "pnlA10c"
        Me.A10cPanel.Size = New System.Drawing.Size(153, 21)
        Me.A10cPanel.TabIndex = 8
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
        Me.pnlA14.Controls.Add(Me.SectionA14Check)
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
        'SectionA14Check
        '
        Me.SectionA14Check.AutoSize = True
        Me.SectionA14Check.BackColor = System.Drawing.Color.Transparent
        Me.SectionA14Check.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionA14Check.Location = New System.Drawing.Point(0, 0)
        Me.SectionA14Check.Name = "chkA14_a"
        Me.SectionA14Check.Size = New System.Drawing.Size(343, 19)
        Me.SectionA14Check.TabIndex = 164
        Me.SectionA14Check.Text = "a. 응답거부(b~g에 대하여 응답을 거부시 선택)"
        Me.SectionA14Check.UseVisualStyleBackColor = False
        '
        'SectionA13Panel
        '
        Me.SectionA13Panel.BackColor = System.Drawing.Color.White
        Me.SectionA13Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SectionA13Panel.Controls.Add(Me.optA13_0)
        Me.SectionA13Panel.Controls.Add(Me.optA13_1)
        Me.SectionA13Panel.Enabled = False
        Me.SectionA13Panel.Location = New System.Drawing.Point(638, 412)
        Me.SectionA13Panel.Name = "pnlA13"
        Me.SectionA13Panel.Size = New System.Drawing.Size(153, 26)
        Me.SectionA13Panel.TabIndex = 10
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
        Me.pnlA12b.Controls.Add(Me.SectionA12bCheck1)
        Me.pnlA12b.Controls.Add(Me.SectionA12bCheck2)
        Me.pnlA12b.Controls.Add(Me.SectionA12bCheck3)
        Me.pnlA12b.Controls.Add(Me.SectionA12bCheck4)
        Me.pnlA12b.Controls.Add(Me.SectionA12bCheck5)
        Me.pnlA12b.Controls.Add(Me.SectionA12bCheck6)
        Me.pnlA12b.Controls.Add(Me.SectionA12bCheck7)
        Me.pnlA12b.Controls.Add(Me.SectionA12bCheck8)
        Me.pnlA12b.Enabled = False
        Me.pnlA12b.Location = New System.Drawing.Point(117, 372)
        Me.pnlA12b.Name = "pnlA12b"
        Me.pnlA12b.Size = New System.Drawing.Size(553, 41)
        Me.pnlA12b.TabIndex = 9
        '
        'SectionA12bCheck1
        '
        Me.SectionA12bCheck1.AutoSize = True
        Me.SectionA12bCheck1.BackColor = System.Drawing.Color.Transparent
        Me.SectionA12bCheck1.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionA12bCheck1.Location = New System.Drawing.Point(3, 0)
        Me.SectionA12bCheck1.Name = "chkA12b_1"
        Me.SectionA12bCheck1.Size = New System.Drawing.Size(124, 19)
        Me.SectionA12bCheck1.TabIndex = 151
        Me.SectionA12bCheck1.Text = "1. 주.야간보호"
        Me.SectionA12bCheck1.UseVisualStyleBackColor = False
        '
        'SectionA12bCheck2
        '
        Me.SectionA12bCheck2.AutoSize = True
        Me.SectionA12bCheck2.BackColor = System.Drawing.Color.Transparent
        Me.SectionA12bCheck2.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionA12bCheck2.Location = New System.Drawing.Point(133, 0)
        Me.SectionA12bCheck2.Name = "chkA12b_2"
        Me.SectionA12bCheck2.Size = New System.Drawing.Size(104, 19)
        Me.SectionA12bCheck2.TabIndex = 152
        Me.SectionA12bCheck2.Text = "2. 방문요양"
        Me.SectionA12bCheck2.UseVisualStyleBackColor = False
        '
        'SectionA12bCheck3
        '
        Me.SectionA12bCheck3.AutoSize = True
        Me.SectionA12bCheck3.BackColor = System.Drawing.Color.Transparent
        Me.SectionA12bCheck3.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionA12bCheck3.Location = New System.Drawing.Point(333, -1)
        Me.SectionA12bCheck3.Name = "chkA12b_3"
        Me.SectionA12bCheck3.Size = New System.Drawing.Size(104, 19)
        Me.SectionA12bCheck3.TabIndex = 153
        Me.SectionA12bCheck3.Text = "3. 방문간호"
        Me.SectionA12bCheck3.UseVisualStyleBackColor = False
        '
        'SectionA12bCheck4
        '
        Me.SectionA12bCheck4.AutoSize = True
        Me.SectionA12bCheck4.BackColor = System.Drawing.Color.Transparent
        Me.SectionA12bCheck4.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionA12bCheck4.Location = New System.Drawing.Point(443, -1)
        Me.SectionA12bCheck4.Name = "chkA12b_4"
        Me.SectionA12bCheck4.Size = New System.Drawing.Size(104, 19)
        Me.SectionA12bCheck4.TabIndex = 154
        Me.SectionA12bCheck4.Text = "4. 방문목욕"
        Me.SectionA12bCheck4.UseVisualStyleBackColor = False
        '
        'SectionA12bCheck5
        '
        Me.SectionA12bCheck5.AutoSize = True
        Me.SectionA12bCheck5.BackColor = System.Drawing.Color.Transparent
        Me.SectionA12bCheck5.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionA12bCheck5.Location = New System.Drawing.Point(3, 22)
        Me.SectionA12bCheck5.Name = "chkA12b_5"
        Me.SectionA12bCheck5.Size = New System.Drawing.Size(104, 19)
        Me.SectionA12bCheck5.TabIndex = 155
        Me.SectionA12bCheck5.Text = "5. 단기보호"
        Me.SectionA12bCheck5.UseVisualStyleBackColor = False
        '
        'SectionA12bCheck6
        '
        Me.SectionA12bCheck6.AutoSize = True
        Me.SectionA12bCheck6.BackColor = System.Drawing.Color.Transparent
        Me.SectionA12bCheck6.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionA12bCheck6.Location = New System.Drawing.Point(133, 22)
        Me.SectionA12bCheck6.Name = "chkA12b_6"
        Me.SectionA12bCheck6.Size = New System.Drawing.Size(194, 19)
        Me.SectionA12bCheck6.TabIndex = 156
        Me.SectionA12bCheck6.Text = "6. 복지용구 구입 및 대여"
        Me.SectionA12bCheck6.UseVisualStyleBackColor = False
        '
        'SectionA12bCheck7
        '
        Me.SectionA12bCheck7.AutoSize = True
        Me.SectionA12bCheck7.BackColor = System.Drawing.Color.Transparent
        Me.SectionA12bCheck7.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionA12bCheck7.Location = New System.Drawing.Point(333, 21)
        Me.SectionA12bCheck7.Name = "chkA12b_7"
        Me.SectionA12bCheck7.Size = New System.Drawing.Size(104, 19)
        Me.SectionA12bCheck7.TabIndex = 157
        Me.SectionA12bCheck7.Text = "7. 시설입소"
        Me.SectionA12bCheck7.UseVisualStyleBackColor = False
        '
        'SectionA12bCheck8
        '
        Me.SectionA12bCheck8.AutoSize = True
        Me.SectionA12bCheck8.BackColor = System.Drawing.Color.Transparent
        Me.SectionA12bCheck8.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionA12bCheck8.Location = New System.Drawing.Point(443, 21)
        Me.SectionA12bCheck8.Name = "chkA12b_8"
        Me.SectionA12bCheck8.Size = New System.Drawing.Size(74, 19)
        Me.SectionA12bCheck8.TabIndex = 158
        Me.SectionA12bCheck8.Text = "8. 기타"
        Me.SectionA12bCheck8.UseVisualStyleBackColor = False
        '
        'txtysmyung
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
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX5.ForeColor = System.Drawing.Color.Black
        Me.LabelX5.Location = New System.Drawing.Point(14, 417)
        Me.LabelX5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(612, 19)
        Me.LabelX5.TabIndex = 161
        Me.LabelX5.Text = "13. 장기요양서비스 이용의향(평가구분이 `입원시, `장기요양등급 및 신청`이 '2', `4`인 경" & _
    "우만 기재)"
        '
        'SectionA11Panel
        '
        Me.SectionA11Panel.BackColor = System.Drawing.Color.White
        Me.SectionA11Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SectionA11Panel.Controls.Add(Me.optA11_1)
        Me.SectionA11Panel.Controls.Add(Me.optA11_2)
        Me.SectionA11Panel.Controls.Add(Me.optA11_6)
        Me.SectionA11Panel.Controls.Add(Me.optA11_3)
        Me.SectionA11Panel.Controls.Add(Me.optA11_5)
        Me.SectionA11Panel.Controls.Add(Me.optA11_4)
        Me.SectionA11Panel.Enabled = False
        Me.SectionA11Panel.Location = New System.Drawing.Point(22, 294)
        Me.SectionA11Panel.Name = "pnlA11"
        Me.SectionA11Panel.Size = New System.Drawing.Size(719, 25)
        Me.SectionA11Panel.TabIndex = 7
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
        Me.LabelX4.Text = "12. 장기요양등급 및 이용서비스(평가구분이 `입원시, `장기요양등급 및 신청`이 `5`인 경" & _
    "우만 기재)"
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
        'SectionA12aPanel
        '
        Me.SectionA12aPanel.BackColor = System.Drawing.Color.White
        Me.SectionA12aPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SectionA12aPanel.Controls.Add(Me.optA12a_1)
        Me.SectionA12aPanel.Controls.Add(Me.optA12a_2)
        Me.SectionA12aPanel.Controls.Add(Me.optA12a_6)
        Me.SectionA12aPanel.Controls.Add(Me.optA12a_3)
        Me.SectionA12aPanel.Controls.Add(Me.optA12a_5)
        Me.SectionA12aPanel.Controls.Add(Me.optA12a_4)
        Me.SectionA12aPanel.Enabled = False
        Me.SectionA12aPanel.Location = New System.Drawing.Point(76, 345)
        Me.SectionA12aPanel.Name = "pnlA12a"
        Me.SectionA12aPanel.Size = New System.Drawing.Size(594, 25)
        Me.SectionA12aPanel.TabIndex = 8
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

    End Sub

End Class
End Namespace
