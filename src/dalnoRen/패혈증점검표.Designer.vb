Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 패혈증점검표
    Inherits System.Windows.Forms.UserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSign2 = New DevComponents.DotNetBar.LabelX()
        Me.picSign2 = New System.Windows.Forms.PictureBox()
        Me.txtDTester = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX128 = New DevComponents.DotNetBar.LabelX()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.optDNurse = New System.Windows.Forms.RadioButton()
        Me.optDDoctor = New System.Windows.Forms.RadioButton()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me._q24NoOption2 = New System.Windows.Forms.RadioButton()
        Me._q24YesOption2 = New System.Windows.Forms.RadioButton()
        Me.LabelX126 = New DevComponents.DotNetBar.LabelX()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me._q23NoOption2 = New System.Windows.Forms.RadioButton()
        Me._q23YesOption2 = New System.Windows.Forms.RadioButton()
        Me.LabelX125 = New DevComponents.DotNetBar.LabelX()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me._q22NoOption2 = New System.Windows.Forms.RadioButton()
        Me._q22YesOption2 = New System.Windows.Forms.RadioButton()
        Me.LabelX124 = New DevComponents.DotNetBar.LabelX()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me._q21NoOption2 = New System.Windows.Forms.RadioButton()
        Me._q21YesOption2 = New System.Windows.Forms.RadioButton()
        Me.LabelX123 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX122 = New DevComponents.DotNetBar.LabelX()
        Me._q1Panel2 = New System.Windows.Forms.Panel()
        Me._q1NoOption2 = New System.Windows.Forms.RadioButton()
        Me._q1YesOption2 = New System.Windows.Forms.RadioButton()
        Me.LabelX121 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX120 = New DevComponents.DotNetBar.LabelX()
        Me.btnErase = New DevComponents.DotNetBar.ButtonX()
        CType(Me.picSign2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me._q1Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSign2
        '
        Me.lblSign2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblSign2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSign2.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSign2.ForeColor = System.Drawing.Color.Blue
        Me.lblSign2.Location = New System.Drawing.Point(420, 488)
        Me.lblSign2.Name = "lblSign2"
        Me.lblSign2.Size = New System.Drawing.Size(77, 21)
        Me.lblSign2.TabIndex = 46
        Me.lblSign2.Text = "평가자 사인"
        Me.lblSign2.TextAlignment = System.Drawing.StringAlignment.Far
        Me.lblSign2.Visible = False
        '
        'picSign2
        '
        Me.picSign2.BackColor = System.Drawing.Color.White
        Me.picSign2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSign2.Location = New System.Drawing.Point(503, 489)
        Me.picSign2.Name = "picSign2"
        Me.picSign2.Size = New System.Drawing.Size(95, 95)
        Me.picSign2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSign2.TabIndex = 45
        Me.picSign2.TabStop = False
        Me.picSign2.Visible = False
        '
        'txtDTester
        '
        '
        '
        '
        Me.txtDTester.Border.Class = "TextBoxBorder"
        Me.txtDTester.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDTester.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtDTester.Location = New System.Drawing.Point(503, 462)
        Me.txtDTester.Name = "txtDTester"
        Me.txtDTester.PreventEnterBeep = True
        Me.txtDTester.Size = New System.Drawing.Size(95, 21)
        Me.txtDTester.TabIndex = 44
        '
        'LabelX128
        '
        Me.LabelX128.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX128.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX128.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX128.ForeColor = System.Drawing.Color.Blue
        Me.LabelX128.Location = New System.Drawing.Point(442, 462)
        Me.LabelX128.Name = "LabelX128"
        Me.LabelX128.Size = New System.Drawing.Size(55, 21)
        Me.LabelX128.TabIndex = 43
        Me.LabelX128.Text = "평가자 :"
        Me.LabelX128.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.optDNurse)
        Me.Panel15.Controls.Add(Me.optDDoctor)
        Me.Panel15.Location = New System.Drawing.Point(296, 462)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(137, 20)
        Me.Panel15.TabIndex = 42
        '
        'optDNurse
        '
        Me.optDNurse.AutoSize = True
        Me.optDNurse.BackColor = System.Drawing.Color.Transparent
        Me.optDNurse.Checked = True
        Me.optDNurse.Location = New System.Drawing.Point(72, 2)
        Me.optDNurse.Name = "optDNurse"
        Me.optDNurse.Size = New System.Drawing.Size(59, 16)
        Me.optDNurse.TabIndex = 6
        Me.optDNurse.TabStop = True
        Me.optDNurse.Text = "간호사"
        Me.optDNurse.UseVisualStyleBackColor = False
        '
        'optDDoctor
        '
        Me.optDDoctor.AutoSize = True
        Me.optDDoctor.BackColor = System.Drawing.Color.Transparent
        Me.optDDoctor.Location = New System.Drawing.Point(3, 2)
        Me.optDDoctor.Name = "optDDoctor"
        Me.optDDoctor.Size = New System.Drawing.Size(47, 16)
        Me.optDDoctor.TabIndex = 5
        Me.optDDoctor.Text = "의사"
        Me.optDDoctor.UseVisualStyleBackColor = False
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me._q24NoOption2)
        Me.Panel14.Controls.Add(Me._q24YesOption2)
        Me.Panel14.Location = New System.Drawing.Point(30, 369)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(137, 20)
        Me.Panel14.TabIndex = 41
        '
        'optDQ24_0
        '
        Me._q24NoOption2.AutoSize = True
        Me._q24NoOption2.BackColor = System.Drawing.Color.Transparent
        Me._q24NoOption2.Checked = True
        Me._q24NoOption2.Location = New System.Drawing.Point(99, 2)
        Me._q24NoOption2.Name = "optDQ24_0"
        Me._q24NoOption2.Size = New System.Drawing.Size(35, 16)
        Me._q24NoOption2.TabIndex = 6
        Me._q24NoOption2.TabStop = True
        Me._q24NoOption2.Text = "무"
        Me._q24NoOption2.UseVisualStyleBackColor = False
        '
        'optDQ24_1
        '
        Me._q24YesOption2.AutoSize = True
        Me._q24YesOption2.BackColor = System.Drawing.Color.Transparent
        Me._q24YesOption2.Location = New System.Drawing.Point(58, 2)
        Me._q24YesOption2.Name = "optDQ24_1"
        Me._q24YesOption2.Size = New System.Drawing.Size(35, 16)
        Me._q24YesOption2.TabIndex = 5
        Me._q24YesOption2.Text = "유"
        Me._q24YesOption2.UseVisualStyleBackColor = False
        '
        'LabelX126
        '
        Me.LabelX126.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX126.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX126.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX126.ForeColor = System.Drawing.Color.Blue
        Me.LabelX126.Location = New System.Drawing.Point(30, 342)
        Me.LabelX126.Name = "LabelX126"
        Me.LabelX126.Size = New System.Drawing.Size(493, 21)
        Me.LabelX126.TabIndex = 40
        Me.LabelX126.Text = "⑷. 백혈구수 > 12,000㎣ 또는 < 4,000㎣ 또는 Immature(Band) Neutrophils > 10% :"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me._q23NoOption2)
        Me.Panel13.Controls.Add(Me._q23YesOption2)
        Me.Panel13.Location = New System.Drawing.Point(30, 316)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(137, 20)
        Me.Panel13.TabIndex = 39
        '
        'optDQ23_0
        '
        Me._q23NoOption2.AutoSize = True
        Me._q23NoOption2.BackColor = System.Drawing.Color.Transparent
        Me._q23NoOption2.Checked = True
        Me._q23NoOption2.Location = New System.Drawing.Point(99, 2)
        Me._q23NoOption2.Name = "optDQ23_0"
        Me._q23NoOption2.Size = New System.Drawing.Size(35, 16)
        Me._q23NoOption2.TabIndex = 6
        Me._q23NoOption2.TabStop = True
        Me._q23NoOption2.Text = "무"
        Me._q23NoOption2.UseVisualStyleBackColor = False
        '
        'optDQ23_1
        '
        Me._q23YesOption2.AutoSize = True
        Me._q23YesOption2.BackColor = System.Drawing.Color.Transparent
        Me._q23YesOption2.Location = New System.Drawing.Point(58, 2)
        Me._q23YesOption2.Name = "optDQ23_1"
        Me._q23YesOption2.Size = New System.Drawing.Size(35, 16)
        Me._q23YesOption2.TabIndex = 5
        Me._q23YesOption2.Text = "유"
        Me._q23YesOption2.UseVisualStyleBackColor = False
        '
        'LabelX125
        '
        Me.LabelX125.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX125.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX125.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX125.ForeColor = System.Drawing.Color.Blue
        Me.LabelX125.Location = New System.Drawing.Point(30, 291)
        Me.LabelX125.Name = "LabelX125"
        Me.LabelX125.Size = New System.Drawing.Size(329, 21)
        Me.LabelX125.TabIndex = 38
        Me.LabelX125.Text = "⑶. 호흡수 > 24회/분 또는 이산화탄소분압 < 32mmHg :"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me._q22NoOption2)
        Me.Panel12.Controls.Add(Me._q22YesOption2)
        Me.Panel12.Location = New System.Drawing.Point(30, 265)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(137, 20)
        Me.Panel12.TabIndex = 37
        '
        'optDQ22_0
        '
        Me._q22NoOption2.AutoSize = True
        Me._q22NoOption2.BackColor = System.Drawing.Color.Transparent
        Me._q22NoOption2.Checked = True
        Me._q22NoOption2.Location = New System.Drawing.Point(99, 2)
        Me._q22NoOption2.Name = "optDQ22_0"
        Me._q22NoOption2.Size = New System.Drawing.Size(35, 16)
        Me._q22NoOption2.TabIndex = 6
        Me._q22NoOption2.TabStop = True
        Me._q22NoOption2.Text = "무"
        Me._q22NoOption2.UseVisualStyleBackColor = False
        '
        'optDQ22_1
        '
        Me._q22YesOption2.AutoSize = True
        Me._q22YesOption2.BackColor = System.Drawing.Color.Transparent
        Me._q22YesOption2.Location = New System.Drawing.Point(58, 2)
        Me._q22YesOption2.Name = "optDQ22_1"
        Me._q22YesOption2.Size = New System.Drawing.Size(35, 16)
        Me._q22YesOption2.TabIndex = 5
        Me._q22YesOption2.Text = "유"
        Me._q22YesOption2.UseVisualStyleBackColor = False
        '
        'LabelX124
        '
        Me.LabelX124.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX124.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX124.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX124.ForeColor = System.Drawing.Color.Blue
        Me.LabelX124.Location = New System.Drawing.Point(30, 240)
        Me.LabelX124.Name = "LabelX124"
        Me.LabelX124.Size = New System.Drawing.Size(182, 21)
        Me.LabelX124.TabIndex = 36
        Me.LabelX124.Text = "⑵. 심박동수 > 90/분 :"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me._q21NoOption2)
        Me.Panel11.Controls.Add(Me._q21YesOption2)
        Me.Panel11.Location = New System.Drawing.Point(30, 214)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(137, 20)
        Me.Panel11.TabIndex = 35
        '
        'optDQ21_0
        '
        Me._q21NoOption2.AutoSize = True
        Me._q21NoOption2.BackColor = System.Drawing.Color.Transparent
        Me._q21NoOption2.Checked = True
        Me._q21NoOption2.Location = New System.Drawing.Point(99, 2)
        Me._q21NoOption2.Name = "optDQ21_0"
        Me._q21NoOption2.Size = New System.Drawing.Size(35, 16)
        Me._q21NoOption2.TabIndex = 6
        Me._q21NoOption2.TabStop = True
        Me._q21NoOption2.Text = "무"
        Me._q21NoOption2.UseVisualStyleBackColor = False
        '
        'optDQ21_1
        '
        Me._q21YesOption2.AutoSize = True
        Me._q21YesOption2.BackColor = System.Drawing.Color.Transparent
        Me._q21YesOption2.Location = New System.Drawing.Point(58, 2)
        Me._q21YesOption2.Name = "optDQ21_1"
        Me._q21YesOption2.Size = New System.Drawing.Size(35, 16)
        Me._q21YesOption2.TabIndex = 5
        Me._q21YesOption2.Text = "유"
        Me._q21YesOption2.UseVisualStyleBackColor = False
        '
        'LabelX123
        '
        Me.LabelX123.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX123.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX123.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX123.ForeColor = System.Drawing.Color.Blue
        Me.LabelX123.Location = New System.Drawing.Point(30, 189)
        Me.LabelX123.Name = "LabelX123"
        Me.LabelX123.Size = New System.Drawing.Size(182, 21)
        Me.LabelX123.TabIndex = 34
        Me.LabelX123.Text = "⑴. 체온 > 38℃ 또는 < 36℃ :"
        '
        'LabelX122
        '
        Me.LabelX122.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX122.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX122.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX122.ForeColor = System.Drawing.Color.Blue
        Me.LabelX122.Location = New System.Drawing.Point(8, 162)
        Me.LabelX122.Name = "LabelX122"
        Me.LabelX122.Size = New System.Drawing.Size(515, 21)
        Me.LabelX122.TabIndex = 33
        Me.LabelX122.Text = " 2. 감염으로 인한 전신염증반응으로서 다음 ⑴~⑷의 항목중에서 2가지 이상이 있는 경우" &
    ""
        '
        'pnlDQ1
        '
        Me._q1Panel2.Controls.Add(Me._q1NoOption2)
        Me._q1Panel2.Controls.Add(Me._q1YesOption2)
        Me._q1Panel2.Location = New System.Drawing.Point(8, 136)
        Me._q1Panel2.Name = "pnlDQ1"
        Me._q1Panel2.Size = New System.Drawing.Size(137, 20)
        Me._q1Panel2.TabIndex = 32
        '
        'optDQ1_0
        '
        Me._q1NoOption2.AutoSize = True
        Me._q1NoOption2.BackColor = System.Drawing.Color.Transparent
        Me._q1NoOption2.Checked = True
        Me._q1NoOption2.Location = New System.Drawing.Point(99, 2)
        Me._q1NoOption2.Name = "optDQ1_0"
        Me._q1NoOption2.Size = New System.Drawing.Size(35, 16)
        Me._q1NoOption2.TabIndex = 6
        Me._q1NoOption2.TabStop = True
        Me._q1NoOption2.Text = "무"
        Me._q1NoOption2.UseVisualStyleBackColor = False
        '
        'optDQ1_1
        '
        Me._q1YesOption2.AutoSize = True
        Me._q1YesOption2.BackColor = System.Drawing.Color.Transparent
        Me._q1YesOption2.Location = New System.Drawing.Point(58, 2)
        Me._q1YesOption2.Name = "optDQ1_1"
        Me._q1YesOption2.Size = New System.Drawing.Size(35, 16)
        Me._q1YesOption2.TabIndex = 5
        Me._q1YesOption2.Text = "유"
        Me._q1YesOption2.UseVisualStyleBackColor = False
        '
        'LabelX121
        '
        Me.LabelX121.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX121.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX121.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX121.ForeColor = System.Drawing.Color.Blue
        Me.LabelX121.Location = New System.Drawing.Point(8, 111)
        Me.LabelX121.Name = "LabelX121"
        Me.LabelX121.Size = New System.Drawing.Size(255, 21)
        Me.LabelX121.TabIndex = 31
        Me.LabelX121.Text = " 1. 혈액내 균 혹은 균 독소가 증명된 경우 :"
        '
        'LabelX120
        '
        Me.LabelX120.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX120.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX120.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX120.ForeColor = System.Drawing.Color.Blue
        Me.LabelX120.Location = New System.Drawing.Point(8, 8)
        Me.LabelX120.Name = "LabelX120"
        Me.LabelX120.Size = New System.Drawing.Size(568, 84)
        Me.LabelX120.TabIndex = 30
        Me.LabelX120.Text = " '패혈증'으로 청구할 수 있는 패혈증의 진단기준은 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    " 다음 1 또는 2에 해당하는" &
    " 경우로 한다." &
    "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                " &
    "- 다  음 -"
        Me.LabelX120.TextLineAlignment = System.Drawing.StringAlignment.Near
        '
        'btnErase
        '
        Me.btnErase.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnErase.BackColor = System.Drawing.Color.Transparent
        Me.btnErase.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnErase.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnErase.Location = New System.Drawing.Point(452, 540)
        Me.btnErase.Name = "btnErase"
        Me.btnErase.Size = New System.Drawing.Size(45, 44)
        Me.btnErase.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnErase.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0D0)
        Me.btnErase.SymbolSize = 13.0!
        Me.btnErase.TabIndex = 240
        Me.btnErase.Text = "지우기"
        Me.btnErase.Visible = False
        '
        '패혈증점검표
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.btnErase)
        Me.Controls.Add(Me.lblSign2)
        Me.Controls.Add(Me.picSign2)
        Me.Controls.Add(Me.txtDTester)
        Me.Controls.Add(Me.LabelX128)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.LabelX126)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.LabelX125)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.LabelX124)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.LabelX123)
        Me.Controls.Add(Me.LabelX122)
        Me.Controls.Add(Me._q1Panel2)
        Me.Controls.Add(Me.LabelX121)
        Me.Controls.Add(Me.LabelX120)
        Me.Name = "패혈증점검표"
        Me.Size = New System.Drawing.Size(707, 665)
        CType(Me.picSign2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me._q1Panel2.ResumeLayout(False)
        Me._q1Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSign2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents picSign2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtDTester As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX128 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents optDNurse As System.Windows.Forms.RadioButton
    Friend WithEvents optDDoctor As System.Windows.Forms.RadioButton
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents _q24NoOption2 As System.Windows.Forms.RadioButton
    Friend WithEvents _q24YesOption2 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX126 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents _q23NoOption2 As System.Windows.Forms.RadioButton
    Friend WithEvents _q23YesOption2 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX125 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents _q22NoOption2 As System.Windows.Forms.RadioButton
    Friend WithEvents _q22YesOption2 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX124 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents _q21NoOption2 As System.Windows.Forms.RadioButton
    Friend WithEvents _q21YesOption2 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX123 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX122 As DevComponents.DotNetBar.LabelX
    Friend WithEvents _q1Panel2 As System.Windows.Forms.Panel
    Friend WithEvents _q1NoOption2 As System.Windows.Forms.RadioButton
    Friend WithEvents _q1YesOption2 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX121 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX120 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnErase As DevComponents.DotNetBar.ButtonX

End Class
End Namespace
