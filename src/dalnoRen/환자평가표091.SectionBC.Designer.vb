Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model
Namespace dalnoRen
Partial Public Class 환자평가표091
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Me.Label46.TabIndex = 225
        Me.Label46.Text = "i-1 개인용"
        Me.chkK1_d.AutoSize = True
        Me.chkK1_d.BackColor = System.Drawing.Color.Transparent
        Me.chkK1_d.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkK1_d.Location = New System.Drawing.Point(329, 279)
        Me.chkK1_d.Name = "chkK1_d"
        Me.chkK1_d.Size = New System.Drawing.Size(141, 17)
        Me.chkK1_d.TabIndex = 8
        Me.chkK1_d.Text = "d. 영양관련 루 관리"
        Me.chkK1_d.UseVisualStyleBackColor = False
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX17.Location = New System.Drawing.Point(595, 300)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(19, 20)
        Me.LabelX17.TabIndex = 223
        Me.LabelX17.Text = "일"
        Me.chkK1_h.AutoSize = True
        Me.chkK1_h.BackColor = System.Drawing.Color.Transparent
        Me.chkK1_h.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkK1_h.Location = New System.Drawing.Point(355, 325)
        Me.chkK1_h.Name = "chkK1_h"
        Me.chkK1_h.Size = New System.Drawing.Size(137, 17)
        Me.chkK1_h.TabIndex = 14
        Me.chkK1_h.Text = "h. 기관절개관 관리"
        Me.chkK1_h.UseVisualStyleBackColor = False
        Me.chkK1_g.AutoSize = True
        Me.chkK1_g.BackColor = System.Drawing.Color.Transparent
        Me.chkK1_g.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkK1_g.Location = New System.Drawing.Point(208, 325)
        Me.chkK1_g.Name = "chkK1_g"
        Me.chkK1_g.Size = New System.Drawing.Size(68, 17)
        Me.chkK1_g.TabIndex = 13
        Me.chkK1_g.Text = "g. 흡인"
        Me.chkK1_g.UseVisualStyleBackColor = False
        Me.chkK1_f.AutoSize = True
        Me.chkK1_f.BackColor = System.Drawing.Color.Transparent
        Me.chkK1_f.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkK1_f.Location = New System.Drawing.Point(35, 325)
        Me.chkK1_f.Name = "chkK1_f"
        Me.chkK1_f.Size = New System.Drawing.Size(162, 17)
        Me.chkK1_f.TabIndex = 12
        Me.chkK1_f.Text = "f. 하기도 증기흡입 치료"
        Me.chkK1_f.UseVisualStyleBackColor = False
        Me.chkK1_k.AutoSize = True
        Me.chkK1_k.BackColor = System.Drawing.Color.Transparent
        Me.chkK1_k.Checked = True
        Me.chkK1_k.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkK1_k.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkK1_k.Location = New System.Drawing.Point(208, 371)
        Me.chkK1_k.Name = "chkK1_k"
        Me.chkK1_k.Size = New System.Drawing.Size(122, 17)
        Me.chkK1_k.TabIndex = 20
        Me.chkK1_k.Text = "k. 해당사항 없음"
        Me.chkK1_k.UseVisualStyleBackColor = False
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
        '
        'tabiJK
        '
        Me.tabiJK.AttachedControl = Me.pnlMain_JK
        Me.tabiJK.Name = "tabiJK"
        Me.tabiJK.Text = "J.투약/K.처치및재활"
        '
        'pnlMain_BC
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
        Me.btnC5.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnC5.Location = New System.Drawing.Point(283, 267)
        Me.btnC5.Name = "btnC5"
        Me.btnC5.Size = New System.Drawing.Size(25, 23)
        Me.btnC5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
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
        Me.LabelX23.Size = New System.Drawing.Size(814, 16)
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
        'pnlB2
        '
        Me.pnlB2.BackColor = System.Drawing.Color.White
        Me.pnlB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlB2.Controls.Add(Me.optB2_2)
        Me.pnlB2.Controls.Add(Me.optB2_0)
        Me.pnlB2.Controls.Add(Me.optB2_1)
        Me.pnlB2.Location = New System.Drawing.Point(71, 42)
        Me.pnlB2.Name = "pnlB2"
        Me.pnlB2.Size = New System.Drawing.Size(616, 46)
        Me.pnlB2.TabIndex = 2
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
        Me.optB2_2.UseVisualStyleBackColor = False
        '
        'optB2_0
        '
        Me.optB2_0.AutoSize = True
        Me.optB2_0.BackColor = System.Drawing.Color.Transparent
        Me.optB2_0.Checked = True
        Me.optB2_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optB2_0.Location = New System.Drawing.Point(3, 2)
        Me.optB2_0.Name = "optB2_0"
        Me.optB2_0.Size = New System.Drawing.Size(245, 18)
        Me.optB2_0.TabIndex = 3
        Me.optB2_0.TabStop = True
        Me.optB2_0.Text = "0. 섬망 증상이 전혀 나타나지 않음"
        Me.optB2_0.UseVisualStyleBackColor = False
        '
        'optB2_1
        '
        Me.optB2_1.AutoSize = True
        Me.optB2_1.BackColor = System.Drawing.Color.Transparent
        Me.optB2_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optB2_1.Location = New System.Drawing.Point(251, 2)
        Me.optB2_1.Name = "optB2_1"
        Me.optB2_1.Size = New System.Drawing.Size(324, 18)
        Me.optB2_1.TabIndex = 4
        Me.optB2_1.Text = "1. 섬망 증상이 있으나, 지난 7일 이전에 발생함"
        Me.optB2_1.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label13.Location = New System.Drawing.Point(28, 648)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(180, 14)
        Me.Label13.TabIndex = 241
        Me.Label13.Text = "b. 검사를 실시한 경우 기재"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(28, 591)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(180, 14)
        Me.Label9.TabIndex = 240
        Me.Label9.Text = "b. 검사를 실시한 경우 기재"
        '
        'pnlB1
        '
        Me.pnlB1.BackColor = System.Drawing.Color.White
        Me.pnlB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlB1.Controls.Add(Me.optB1_1)
        Me.pnlB1.Controls.Add(Me.optB1_0)
        Me.pnlB1.Location = New System.Drawing.Point(71, 18)
        Me.pnlB1.Name = "pnlB1"
        Me.pnlB1.Size = New System.Drawing.Size(153, 22)
        Me.pnlB1.TabIndex = 1
        '
        'optB1_1
        '
        Me.optB1_1.AutoSize = True
        Me.optB1_1.BackColor = System.Drawing.Color.Transparent
        Me.optB1_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optB1_1.Location = New System.Drawing.Point(92, 1)
        Me.optB1_1.Name = "optB1_1"
        Me.optB1_1.Size = New System.Drawing.Size(57, 18)
        Me.optB1_1.TabIndex = 4
        Me.optB1_1.Text = "1. 예"
        Me.optB1_1.UseVisualStyleBackColor = False
        '
        'optB1_0
        '
        Me.optB1_0.AutoSize = True
        Me.optB1_0.BackColor = System.Drawing.Color.Transparent
        Me.optB1_0.Checked = True
        Me.optB1_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optB1_0.Location = New System.Drawing.Point(3, 1)
        Me.optB1_0.Name = "optB1_0"
        Me.optB1_0.Size = New System.Drawing.Size(85, 18)
        Me.optB1_0.TabIndex = 3
        Me.optB1_0.TabStop = True
        Me.optB1_0.Text = "0. 아니오"
        Me.optB1_0.UseVisualStyleBackColor = False
        '
        'btnC7d
        '
        Me.btnC7d.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnC7d.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnC7d.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnC7d.Location = New System.Drawing.Point(215, 690)
        Me.btnC7d.Name = "btnC7d"
        Me.btnC7d.Size = New System.Drawing.Size(25, 23)
        Me.btnC7d.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnC7d.Symbol = ChrW(&HF002)
        Me.btnC7d.SymbolSize = 13.0!
        Me.btnC7d.TabIndex = 239
        Me.btnC7d.TabStop = False
        Me.btnC7d.Tag = "Select"
        Me.btnC7d.TextColor = System.Drawing.Color.White
        '
        'LabelX44
        '
        Me.LabelX44.AutoSize = True
        Me.LabelX44.BackColor = System.Drawing.Color.Transparent
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX44.ForeColor = System.Drawing.Color.Black
        Me.LabelX44.Location = New System.Drawing.Point(14, 21)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(51, 19)
        Me.LabelX44.TabIndex = 102
        Me.LabelX44.Text = "1. 혼수"
        '
        'btnC7b
        '
        Me.btnC7b.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnC7b.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnC7b.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnC7b.Location = New System.Drawing.Point(215, 644)
        Me.btnC7b.Name = "btnC7b"
        Me.btnC7b.Size = New System.Drawing.Size(25, 23)
        Me.btnC7b.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnC7b.Symbol = ChrW(&HF002)
        Me.btnC7b.SymbolSize = 13.0!
        Me.btnC7b.TabIndex = 238
        Me.btnC7b.TabStop = False
        Me.btnC7b.Tag = "Select"
        Me.btnC7b.TextColor = System.Drawing.Color.White
        '
        'LabelX46
        '
        Me.LabelX46.AutoSize = True
        Me.LabelX46.BackColor = System.Drawing.Color.Transparent
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX46.ForeColor = System.Drawing.Color.Blue
        Me.LabelX46.Location = New System.Drawing.Point(233, 21)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(351, 19)
        Me.LabelX46.TabIndex = 105
        Me.LabelX46.Text = "(☞ `예`라고 답한경우 `d. 신체적 기능 영역`으로 넘어감)"
        '
        'btnC6b
        '
        Me.btnC6b.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnC6b.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnC6b.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnC6b.Location = New System.Drawing.Point(215, 587)
        Me.btnC6b.Name = "btnC6b"
        Me.btnC6b.Size = New System.Drawing.Size(25, 23)
        Me.btnC6b.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnC6b.Symbol = ChrW(&HF002)
        Me.btnC6b.SymbolSize = 13.0!
        Me.btnC6b.TabIndex = 237
        Me.btnC6b.TabStop = False
        Me.btnC6b.Tag = "Select"
        Me.btnC6b.TextColor = System.Drawing.Color.White
        '
        'LabelX45
        '
        Me.LabelX45.AutoSize = True
        Me.LabelX45.BackColor = System.Drawing.Color.Transparent
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX45.ForeColor = System.Drawing.Color.Black
        Me.LabelX45.Location = New System.Drawing.Point(14, 46)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(51, 19)
        Me.LabelX45.TabIndex = 103
        Me.LabelX45.Text = "2. 섬망"
        '
        'lnkC7b
        '
        Me.lnkC7b.AutoSize = True
        Me.lnkC7b.BackColor = System.Drawing.Color.Gold
        Me.lnkC7b.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.lnkC7b.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkC7b.Location = New System.Drawing.Point(28, 648)
        Me.lnkC7b.Name = "lnkC7b"
        Me.lnkC7b.Size = New System.Drawing.Size(180, 14)
        Me.lnkC7b.TabIndex = 0
        Me.lnkC7b.TabStop = True
        Me.lnkC7b.Text = "b. 검사를 실시한 경우 기재"
        '
        'LabelX24
        '
        Me.LabelX24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX24.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX24.FontBold = True
        Me.LabelX24.ForeColor = System.Drawing.Color.Blue
        Me.LabelX24.Location = New System.Drawing.Point(1, 91)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(814, 16)
        Me.LabelX24.TabIndex = 183
        Me.LabelX24.Text = "  C. 인 지 기 능"
        '
        'txtC7d_1
        '
        '
        '
        '
        Me.txtC7d_1.Border.Class = "TextBoxBorder"
        Me.txtC7d_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtC7d_1.Enabled = False
        Me.txtC7d_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtC7d_1.ForeColor = System.Drawing.Color.Red
        Me.txtC7d_1.Location = New System.Drawing.Point(342, 691)
        Me.txtC7d_1.MaxLength = 3
        Me.txtC7d_1.Name = "txtC7d_1"
        Me.txtC7d_1.PreventEnterBeep = True
        Me.txtC7d_1.Size = New System.Drawing.Size(35, 22)
        Me.txtC7d_1.TabIndex = 15
        Me.txtC7d_1.Tag = ""
        Me.txtC7d_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtC7d_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'LabelX47
        '
        Me.LabelX47.AutoSize = True
        Me.LabelX47.BackColor = System.Drawing.Color.Transparent
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX47.ForeColor = System.Drawing.Color.Black
        Me.LabelX47.Location = New System.Drawing.Point(14, 113)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(91, 19)
        Me.LabelX47.TabIndex = 174
        Me.LabelX47.Text = "1. 단기기억력"
        '
        'txtC7b_1
        '
        '
        '
        '
        Me.txtC7b_1.Border.Class = "TextBoxBorder"
        Me.txtC7b_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtC7b_1.Enabled = False
        Me.txtC7b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtC7b_1.ForeColor = System.Drawing.Color.Red
        Me.txtC7b_1.Location = New System.Drawing.Point(342, 644)
        Me.txtC7b_1.MaxLength = 3
        Me.txtC7b_1.Name = "txtC7b_1"
        Me.txtC7b_1.PreventEnterBeep = True
        Me.txtC7b_1.Size = New System.Drawing.Size(35, 22)
        Me.txtC7b_1.TabIndex = 12
        Me.txtC7b_1.Tag = ""
        Me.txtC7b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtC7b_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'LabelX48
        '
        Me.LabelX48.AutoSize = True
        Me.LabelX48.BackColor = System.Drawing.Color.Transparent
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX48.ForeColor = System.Drawing.Color.Black
        Me.LabelX48.Location = New System.Drawing.Point(14, 136)
        Me.LabelX48.Name = "LabelX48"
        Me.LabelX48.Size = New System.Drawing.Size(340, 19)
        Me.LabelX48.TabIndex = 175
        Me.LabelX48.Text = "2. 일상 생활사에 관해 의사결정을 할 수 있는 인식기술"
        '
        'txtC6b_1
        '
        '
        '
        '
        Me.txtC6b_1.Border.Class = "TextBoxBorder"
        Me.txtC6b_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtC6b_1.Enabled = False
        Me.txtC6b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtC6b_1.ForeColor = System.Drawing.Color.Red
        Me.txtC6b_1.Location = New System.Drawing.Point(342, 588)
        Me.txtC6b_1.MaxLength = 3
        Me.txtC6b_1.Name = "txtC6b_1"
        Me.txtC6b_1.PreventEnterBeep = True
        Me.txtC6b_1.Size = New System.Drawing.Size(35, 22)
        Me.txtC6b_1.TabIndex = 9
        Me.txtC6b_1.Tag = ""
        Me.txtC6b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtC6b_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'LabelX49
        '
        Me.LabelX49.AutoSize = True
        Me.LabelX49.BackColor = System.Drawing.Color.Transparent
        Me.LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX49.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX49.ForeColor = System.Drawing.Color.Black
        Me.LabelX49.Location = New System.Drawing.Point(14, 199)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(123, 19)
        Me.LabelX49.TabIndex = 176
        Me.LabelX49.Text = "3. 이해시키는 능력"
        '
        'dtiC7d_2
        '
        '
        '
        '
        Me.dtiC7d_2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiC7d_2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtiC7d_2.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiC7d_2.Enabled = False
        Me.dtiC7d_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtiC7d_2.ForeColor = System.Drawing.Color.Red
        Me.dtiC7d_2.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        '
        '
        '
        Me.dtiC7d_2.IsPopupCalendarOpen = False
        Me.dtiC7d_2.Location = New System.Drawing.Point(466, 691)
        '
        '
        '
        '
        '
        '
        Me.dtiC7d_2.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC7d_2.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiC7d_2.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiC7d_2.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiC7d_2.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiC7d_2.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiC7d_2.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiC7d_2.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiC7d_2.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiC7d_2.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC7d_2.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiC7d_2.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground2
        Me.dtiC7d_2.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiC7d_2.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.dtiC7d_2.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC7d_2.MonthCalendar.TodayButtonVisible = True
        Me.dtiC7d_2.Name = "dtiC7d_2"
        Me.dtiC7d_2.Size = New System.Drawing.Size(105, 22)
        Me.dtiC7d_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiC7d_2.TabIndex = 16
        '
        'LabelX50
        '
        Me.LabelX50.AutoSize = True
        Me.LabelX50.BackColor = System.Drawing.Color.Transparent
        Me.LabelX50.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX50.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX50.ForeColor = System.Drawing.Color.Black
        Me.LabelX50.Location = New System.Drawing.Point(14, 246)
        Me.LabelX50.Name = "LabelX50"
        Me.LabelX50.Size = New System.Drawing.Size(191, 19)
        Me.LabelX50.TabIndex = 177
        Me.LabelX50.Text = "4. 말로 의사표현을 할 수 있음"
        '
        'dtiC7b_2
        '
        '
        '
        '
        Me.dtiC7b_2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiC7b_2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtiC7b_2.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiC7b_2.Enabled = False
        Me.dtiC7b_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtiC7b_2.ForeColor = System.Drawing.Color.Red
        Me.dtiC7b_2.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        '
        '
        '
        Me.dtiC7b_2.IsPopupCalendarOpen = False
        Me.dtiC7b_2.Location = New System.Drawing.Point(466, 645)
        '
        '
        '
        '
        '
        '
        Me.dtiC7b_2.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC7b_2.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiC7b_2.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiC7b_2.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiC7b_2.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiC7b_2.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiC7b_2.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiC7b_2.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiC7b_2.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiC7b_2.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC7b_2.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiC7b_2.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground2
        Me.dtiC7b_2.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiC7b_2.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.dtiC7b_2.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC7b_2.MonthCalendar.TodayButtonVisible = True
        Me.dtiC7b_2.Name = "dtiC7b_2"
        Me.dtiC7b_2.Size = New System.Drawing.Size(105, 22)
        Me.dtiC7b_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiC7b_2.TabIndex = 13
        '
        'LabelX51
        '
        Me.LabelX51.AutoSize = True
        Me.LabelX51.BackColor = System.Drawing.Color.Transparent
        Me.LabelX51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX51.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX51.ForeColor = System.Drawing.Color.Black
        Me.LabelX51.Location = New System.Drawing.Point(14, 271)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(263, 19)
        Me.LabelX51.TabIndex = 178
        Me.LabelX51.Text = "5. 행동심리증상의 빈도(해당칸에 `√`표시)"
        '
        'dtiC6b_2
        '
        '
        '
        '
        Me.dtiC6b_2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiC6b_2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtiC6b_2.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiC6b_2.Enabled = False
        Me.dtiC6b_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtiC6b_2.ForeColor = System.Drawing.Color.Red
        Me.dtiC6b_2.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        '
        '
        '
        Me.dtiC6b_2.IsPopupCalendarOpen = False
        Me.dtiC6b_2.Location = New System.Drawing.Point(466, 588)
        '
        '
        '
        '
        '
        '
        Me.dtiC6b_2.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC6b_2.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiC6b_2.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiC6b_2.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiC6b_2.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiC6b_2.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiC6b_2.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiC6b_2.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiC6b_2.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiC6b_2.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC6b_2.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiC6b_2.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground2
        Me.dtiC6b_2.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiC6b_2.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.dtiC6b_2.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiC6b_2.MonthCalendar.TodayButtonVisible = True
        Me.dtiC6b_2.Name = "dtiC6b_2"
        Me.dtiC6b_2.Size = New System.Drawing.Size(105, 22)
        Me.dtiC6b_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiC6b_2.TabIndex = 10
        '
        'sprC5
        '
        Me.sprC5.AccessibleDescription = "sprC5, Sheet1, Row 0, Column 0, a. 망상"
        Me.sprC5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprC5.EditModePermanent = True
        Me.sprC5.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.sprC5.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprC5.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprC5.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprC5.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprC5.Location = New System.Drawing.Point(27, 291)
        Me.sprC5.Name = "sprC5"
        Me.sprC5.RetainSelectionBlock = False
        Me.sprC5.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprC5_Sheet1})
        Me.sprC5.Size = New System.Drawing.Size(578, 257)
        Me.sprC5.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprC5.TabIndex = 7
        Me.sprC5.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprC5.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprC5.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.sprC5.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprC5_Sheet1.Reset()
        Me.sprC5_Sheet1.SheetName = "Sheet1"
        Me.sprC5_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprC5_Sheet1.ColumnCount = 5
        Me.sprC5_Sheet1.RowCount = 14
        Me.sprC5_Sheet1.RowHeader.ColumnCount = 0
        Me.sprC5_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprC5_Sheet1.Cells.Get(0, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.Color.Red
        Me.sprC5_Sheet1.Cells.Get(0, 0).Tag = "망상"
        Me.sprC5_Sheet1.Cells.Get(0, 0).Value = "a. 망상"
        Me.sprC5_Sheet1.Cells.Get(0, 2).Value = CType(False, Object)
        Me.sprC5_Sheet1.Cells.Get(1, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(1, 0).ForeColor = System.Drawing.Color.Red
        Me.sprC5_Sheet1.Cells.Get(1, 0).Tag = "환각"
        Me.sprC5_Sheet1.Cells.Get(1, 0).Value = "b. 환각"
        Me.sprC5_Sheet1.Cells.Get(2, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(2, 0).ForeColor = System.Drawing.Color.Red
        Me.sprC5_Sheet1.Cells.Get(2, 0).Tag = "초조or공격성"
        Me.sprC5_Sheet1.Cells.Get(2, 0).Value = "c. 초조/공격성"
        Me.sprC5_Sheet1.Cells.Get(3, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(3, 0).ForeColor = System.Drawing.Color.Green
        Me.sprC5_Sheet1.Cells.Get(3, 0).Tag = "우울or낙담"
        Me.sprC5_Sheet1.Cells.Get(3, 0).Value = "d. 우울/낙담"
        Me.sprC5_Sheet1.Cells.Get(4, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(4, 0).ForeColor = System.Drawing.Color.Green
        Me.sprC5_Sheet1.Cells.Get(4, 0).Tag = "불안"
        Me.sprC5_Sheet1.Cells.Get(4, 0).Value = "e. 불안"
        Me.sprC5_Sheet1.Cells.Get(5, 0).Tag = "들뜬or기분or다행감"
        Me.sprC5_Sheet1.Cells.Get(5, 0).Value = "f. 들뜬 기분/다행감"
        Me.sprC5_Sheet1.Cells.Get(6, 0).Tag = "무감동or무관심"
        Me.sprC5_Sheet1.Cells.Get(6, 0).Value = "g. 무감동/무관심"
        Me.sprC5_Sheet1.Cells.Get(7, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(7, 0).ForeColor = System.Drawing.Color.Red
        Me.sprC5_Sheet1.Cells.Get(7, 0).Tag = "탈억제"
        Me.sprC5_Sheet1.Cells.Get(7, 0).Value = "h. 탈억제"
        Me.sprC5_Sheet1.Cells.Get(8, 0).Tag = "과민or불안정"
        Me.sprC5_Sheet1.Cells.Get(8, 0).Value = "i. 과민/불안정"
        Me.sprC5_Sheet1.Cells.Get(9, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(9, 0).ForeColor = System.Drawing.Color.Green
        Me.sprC5_Sheet1.Cells.Get(9, 0).Tag = "운동증상or반복적"
        Me.sprC5_Sheet1.Cells.Get(9, 0).Value = "j. 이상 운동증상 또는 반복적 행동"
        Me.sprC5_Sheet1.Cells.Get(10, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(10, 0).ForeColor = System.Drawing.Color.Green
        Me.sprC5_Sheet1.Cells.Get(10, 0).Tag = "수면or야간행동"
        Me.sprC5_Sheet1.Cells.Get(10, 0).Value = "k. 수면/야간행동"
        Me.sprC5_Sheet1.Cells.Get(11, 0).Tag = "식욕or식습관"
        Me.sprC5_Sheet1.Cells.Get(11, 0).Value = "l. 식욕/식습관의 변화"
        Me.sprC5_Sheet1.Cells.Get(12, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(12, 0).ForeColor = System.Drawing.Color.Red
        Me.sprC5_Sheet1.Cells.Get(12, 0).Tag = "저항"
        Me.sprC5_Sheet1.Cells.Get(12, 0).Value = "m. 케어에 대한 저항"
        Me.sprC5_Sheet1.Cells.Get(13, 0).Font = Nothing
        Me.sprC5_Sheet1.Cells.Get(13, 0).ForeColor = System.Drawing.Color.Red
        Me.sprC5_Sheet1.Cells.Get(13, 0).Tag = "배회"
        Me.sprC5_Sheet1.Cells.Get(13, 0).Value = "n. 배회"
        Me.sprC5_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
    End Sub
End Class
End Namespace
