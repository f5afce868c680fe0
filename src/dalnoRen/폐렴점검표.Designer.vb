Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 폐렴점검표
    Inherits System.Windows.Forms.UserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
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
        Me.lblSign1 = New DevComponents.DotNetBar.LabelX()
        Me.picSign1 = New System.Windows.Forms.PictureBox()
        Me.txtCTester = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX118 = New DevComponents.DotNetBar.LabelX()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.optCNurse = New System.Windows.Forms.RadioButton()
        Me.optCDoctor = New System.Windows.Forms.RadioButton()
        Me.pnlCQ6 = New System.Windows.Forms.Panel()
        Me.optCQ6_0 = New System.Windows.Forms.RadioButton()
        Me.optCQ6_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX117 = New DevComponents.DotNetBar.LabelX()
        Me.pnlCQ5 = New System.Windows.Forms.Panel()
        Me.optCQ5_0 = New System.Windows.Forms.RadioButton()
        Me.optCQ5_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX116 = New DevComponents.DotNetBar.LabelX()
        Me.pnlCQ4 = New System.Windows.Forms.Panel()
        Me.optCQ4_0 = New System.Windows.Forms.RadioButton()
        Me.optCQ4_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX115 = New DevComponents.DotNetBar.LabelX()
        Me.pnlCQ3 = New System.Windows.Forms.Panel()
        Me.optCQ3_0 = New System.Windows.Forms.RadioButton()
        Me.optCQ3_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX114 = New DevComponents.DotNetBar.LabelX()
        Me.pnlCQ2 = New System.Windows.Forms.Panel()
        Me.optCQ2_0 = New System.Windows.Forms.RadioButton()
        Me.optCQ2_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX113 = New DevComponents.DotNetBar.LabelX()
        Me.pnlCQ1 = New System.Windows.Forms.Panel()
        Me.optCQ1_0 = New System.Windows.Forms.RadioButton()
        Me.optCQ1_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX112 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX111 = New DevComponents.DotNetBar.LabelX()
        Me.btnErase = New DevComponents.DotNetBar.ButtonX()
        CType(Me.picSign1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.pnlCQ6.SuspendLayout()
        Me.pnlCQ5.SuspendLayout()
        Me.pnlCQ4.SuspendLayout()
        Me.pnlCQ3.SuspendLayout()
        Me.pnlCQ2.SuspendLayout()
        Me.pnlCQ1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSign1
        '
        Me.lblSign1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblSign1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSign1.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSign1.ForeColor = System.Drawing.Color.Blue
        Me.lblSign1.Location = New System.Drawing.Point(420, 488)
        Me.lblSign1.Name = "lblSign1"
        Me.lblSign1.Size = New System.Drawing.Size(77, 21)
        Me.lblSign1.TabIndex = 42
        Me.lblSign1.Text = "평가자 사인"
        Me.lblSign1.TextAlignment = System.Drawing.StringAlignment.Far
        Me.lblSign1.Visible = False
        '
        'picSign1
        '
        Me.picSign1.BackColor = System.Drawing.Color.White
        Me.picSign1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSign1.Location = New System.Drawing.Point(503, 489)
        Me.picSign1.Name = "picSign1"
        Me.picSign1.Size = New System.Drawing.Size(95, 95)
        Me.picSign1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSign1.TabIndex = 41
        Me.picSign1.TabStop = False
        Me.picSign1.Visible = False
        '
        'txtCTester
        '
        Me.txtCTester.Border.Class = "TextBoxBorder"
        Me.txtCTester.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCTester.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtCTester.Location = New System.Drawing.Point(503, 462)
        Me.txtCTester.Name = "txtCTester"
        Me.txtCTester.PreventEnterBeep = True
        Me.txtCTester.Size = New System.Drawing.Size(95, 21)
        Me.txtCTester.TabIndex = 40
        '
        'LabelX118
        '
        Me.LabelX118.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX118.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX118.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX118.ForeColor = System.Drawing.Color.Blue
        Me.LabelX118.Location = New System.Drawing.Point(442, 462)
        Me.LabelX118.Name = "LabelX118"
        Me.LabelX118.Size = New System.Drawing.Size(55, 21)
        Me.LabelX118.TabIndex = 39
        Me.LabelX118.Text = "평가자 :"
        Me.LabelX118.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.optCNurse)
        Me.Panel9.Controls.Add(Me.optCDoctor)
        Me.Panel9.Location = New System.Drawing.Point(296, 462)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(137, 20)
        Me.Panel9.TabIndex = 38
        '
        'optCNurse
        '
        Me.optCNurse.AutoSize = True
        Me.optCNurse.BackColor = System.Drawing.Color.Transparent
        Me.optCNurse.Checked = True
        Me.optCNurse.Location = New System.Drawing.Point(72, 2)
        Me.optCNurse.Name = "optCNurse"
        Me.optCNurse.Size = New System.Drawing.Size(59, 16)
        Me.optCNurse.TabIndex = 6
        Me.optCNurse.TabStop = True
        Me.optCNurse.Text = "간호사"
        Me.optCNurse.UseVisualStyleBackColor = False
        '
        'optCDoctor
        '
        Me.optCDoctor.AutoSize = True
        Me.optCDoctor.BackColor = System.Drawing.Color.Transparent
        Me.optCDoctor.Location = New System.Drawing.Point(3, 2)
        Me.optCDoctor.Name = "optCDoctor"
        Me.optCDoctor.Size = New System.Drawing.Size(47, 16)
        Me.optCDoctor.TabIndex = 5
        Me.optCDoctor.Text = "의사"
        Me.optCDoctor.UseVisualStyleBackColor = False
        '
        'pnlCQ6
        '
        Me.pnlCQ6.Controls.Add(Me.optCQ6_0)
        Me.pnlCQ6.Controls.Add(Me.optCQ6_1)
        Me.pnlCQ6.Location = New System.Drawing.Point(8, 393)
        Me.pnlCQ6.Name = "pnlCQ6"
        Me.pnlCQ6.Size = New System.Drawing.Size(137, 20)
        Me.pnlCQ6.TabIndex = 37
        '
        'optCQ6_0
        '
        Me.optCQ6_0.AutoSize = True
        Me.optCQ6_0.BackColor = System.Drawing.Color.Transparent
        Me.optCQ6_0.Checked = True
        Me.optCQ6_0.Location = New System.Drawing.Point(99, 2)
        Me.optCQ6_0.Name = "optCQ6_0"
        Me.optCQ6_0.Size = New System.Drawing.Size(35, 16)
        Me.optCQ6_0.TabIndex = 6
        Me.optCQ6_0.TabStop = True
        Me.optCQ6_0.Text = "무"
        Me.optCQ6_0.UseVisualStyleBackColor = False
        '
        'optCQ6_1
        '
        Me.optCQ6_1.AutoSize = True
        Me.optCQ6_1.BackColor = System.Drawing.Color.Transparent
        Me.optCQ6_1.Location = New System.Drawing.Point(58, 2)
        Me.optCQ6_1.Name = "optCQ6_1"
        Me.optCQ6_1.Size = New System.Drawing.Size(35, 16)
        Me.optCQ6_1.TabIndex = 5
        Me.optCQ6_1.Text = "유"
        Me.optCQ6_1.UseVisualStyleBackColor = False
        '
        'LabelX117
        '
        Me.LabelX117.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX117.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX117.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX117.ForeColor = System.Drawing.Color.Blue
        Me.LabelX117.Location = New System.Drawing.Point(8, 366)
        Me.LabelX117.Name = "LabelX117"
        Me.LabelX117.Size = New System.Drawing.Size(261, 21)
        Me.LabelX117.TabIndex = 36
        Me.LabelX117.Text = " 6. 혈액가스 이상(PaO2 < 60 mmHg 등) :"
        '
        'pnlCQ5
        '
        Me.pnlCQ5.Controls.Add(Me.optCQ5_0)
        Me.pnlCQ5.Controls.Add(Me.optCQ5_1)
        Me.pnlCQ5.Location = New System.Drawing.Point(8, 340)
        Me.pnlCQ5.Name = "pnlCQ5"
        Me.pnlCQ5.Size = New System.Drawing.Size(137, 20)
        Me.pnlCQ5.TabIndex = 35
        '
        'optCQ5_0
        '
        Me.optCQ5_0.AutoSize = True
        Me.optCQ5_0.BackColor = System.Drawing.Color.Transparent
        Me.optCQ5_0.Checked = True
        Me.optCQ5_0.Location = New System.Drawing.Point(99, 2)
        Me.optCQ5_0.Name = "optCQ5_0"
        Me.optCQ5_0.Size = New System.Drawing.Size(35, 16)
        Me.optCQ5_0.TabIndex = 6
        Me.optCQ5_0.TabStop = True
        Me.optCQ5_0.Text = "무"
        Me.optCQ5_0.UseVisualStyleBackColor = False
        '
        'optCQ5_1
        '
        Me.optCQ5_1.AutoSize = True
        Me.optCQ5_1.BackColor = System.Drawing.Color.Transparent
        Me.optCQ5_1.Location = New System.Drawing.Point(58, 2)
        Me.optCQ5_1.Name = "optCQ5_1"
        Me.optCQ5_1.Size = New System.Drawing.Size(35, 16)
        Me.optCQ5_1.TabIndex = 5
        Me.optCQ5_1.Text = "유"
        Me.optCQ5_1.UseVisualStyleBackColor = False
        '
        'LabelX116
        '
        Me.LabelX116.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX116.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX116.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX116.ForeColor = System.Drawing.Color.Blue
        Me.LabelX116.Location = New System.Drawing.Point(8, 315)
        Me.LabelX116.Name = "LabelX116"
        Me.LabelX116.Size = New System.Drawing.Size(215, 21)
        Me.LabelX116.TabIndex = 34
        Me.LabelX116.Text = " 5. 흉부 진찰소견상 Rale(Crakle) :"
        '
        'pnlCQ4
        '
        Me.pnlCQ4.Controls.Add(Me.optCQ4_0)
        Me.pnlCQ4.Controls.Add(Me.optCQ4_1)
        Me.pnlCQ4.Location = New System.Drawing.Point(8, 289)
        Me.pnlCQ4.Name = "pnlCQ4"
        Me.pnlCQ4.Size = New System.Drawing.Size(137, 20)
        Me.pnlCQ4.TabIndex = 33
        '
        'optCQ4_0
        '
        Me.optCQ4_0.AutoSize = True
        Me.optCQ4_0.BackColor = System.Drawing.Color.Transparent
        Me.optCQ4_0.Checked = True
        Me.optCQ4_0.Location = New System.Drawing.Point(99, 2)
        Me.optCQ4_0.Name = "optCQ4_0"
        Me.optCQ4_0.Size = New System.Drawing.Size(35, 16)
        Me.optCQ4_0.TabIndex = 6
        Me.optCQ4_0.TabStop = True
        Me.optCQ4_0.Text = "무"
        Me.optCQ4_0.UseVisualStyleBackColor = False
        '
        'optCQ4_1
        '
        Me.optCQ4_1.AutoSize = True
        Me.optCQ4_1.BackColor = System.Drawing.Color.Transparent
        Me.optCQ4_1.Location = New System.Drawing.Point(58, 2)
        Me.optCQ4_1.Name = "optCQ4_1"
        Me.optCQ4_1.Size = New System.Drawing.Size(35, 16)
        Me.optCQ4_1.TabIndex = 5
        Me.optCQ4_1.Text = "유"
        Me.optCQ4_1.UseVisualStyleBackColor = False
        '
        'LabelX115
        '
        Me.LabelX115.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX115.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX115.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX115.ForeColor = System.Drawing.Color.Blue
        Me.LabelX115.Location = New System.Drawing.Point(8, 264)
        Me.LabelX115.Name = "LabelX115"
        Me.LabelX115.Size = New System.Drawing.Size(504, 21)
        Me.LabelX115.TabIndex = 32
        Me.LabelX115.Text = " 4. 새로 발생한 화농성 객담 또는 객담양상의 변화, 또는 새로 발생하거나 약화된 기침 :"
        '
        'pnlCQ3
        '
        Me.pnlCQ3.Controls.Add(Me.optCQ3_0)
        Me.pnlCQ3.Controls.Add(Me.optCQ3_1)
        Me.pnlCQ3.Location = New System.Drawing.Point(8, 238)
        Me.pnlCQ3.Name = "pnlCQ3"
        Me.pnlCQ3.Size = New System.Drawing.Size(137, 20)
        Me.pnlCQ3.TabIndex = 31
        '
        'optCQ3_0
        '
        Me.optCQ3_0.AutoSize = True
        Me.optCQ3_0.BackColor = System.Drawing.Color.Transparent
        Me.optCQ3_0.Checked = True
        Me.optCQ3_0.Location = New System.Drawing.Point(99, 2)
        Me.optCQ3_0.Name = "optCQ3_0"
        Me.optCQ3_0.Size = New System.Drawing.Size(35, 16)
        Me.optCQ3_0.TabIndex = 6
        Me.optCQ3_0.TabStop = True
        Me.optCQ3_0.Text = "무"
        Me.optCQ3_0.UseVisualStyleBackColor = False
        '
        'optCQ3_1
        '
        Me.optCQ3_1.AutoSize = True
        Me.optCQ3_1.BackColor = System.Drawing.Color.Transparent
        Me.optCQ3_1.Location = New System.Drawing.Point(58, 2)
        Me.optCQ3_1.Name = "optCQ3_1"
        Me.optCQ3_1.Size = New System.Drawing.Size(35, 16)
        Me.optCQ3_1.TabIndex = 5
        Me.optCQ3_1.Text = "유"
        Me.optCQ3_1.UseVisualStyleBackColor = False
        '
        'LabelX114
        '
        Me.LabelX114.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX114.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX114.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX114.ForeColor = System.Drawing.Color.Blue
        Me.LabelX114.Location = New System.Drawing.Point(8, 213)
        Me.LabelX114.Name = "LabelX114"
        Me.LabelX114.Size = New System.Drawing.Size(269, 21)
        Me.LabelX114.TabIndex = 30
        Me.LabelX114.Text = " 3. 백혈구수 > 12,000 /㎣ 또는 < 4,000/㎣ :"
        '
        'pnlCQ2
        '
        Me.pnlCQ2.Controls.Add(Me.optCQ2_0)
        Me.pnlCQ2.Controls.Add(Me.optCQ2_1)
        Me.pnlCQ2.Location = New System.Drawing.Point(8, 187)
        Me.pnlCQ2.Name = "pnlCQ2"
        Me.pnlCQ2.Size = New System.Drawing.Size(137, 20)
        Me.pnlCQ2.TabIndex = 29
        '
        'optCQ2_0
        '
        Me.optCQ2_0.AutoSize = True
        Me.optCQ2_0.BackColor = System.Drawing.Color.Transparent
        Me.optCQ2_0.Checked = True
        Me.optCQ2_0.Location = New System.Drawing.Point(99, 2)
        Me.optCQ2_0.Name = "optCQ2_0"
        Me.optCQ2_0.Size = New System.Drawing.Size(35, 16)
        Me.optCQ2_0.TabIndex = 6
        Me.optCQ2_0.TabStop = True
        Me.optCQ2_0.Text = "무"
        Me.optCQ2_0.UseVisualStyleBackColor = False
        '
        'optCQ2_1
        '
        Me.optCQ2_1.AutoSize = True
        Me.optCQ2_1.BackColor = System.Drawing.Color.Transparent
        Me.optCQ2_1.Location = New System.Drawing.Point(58, 2)
        Me.optCQ2_1.Name = "optCQ2_1"
        Me.optCQ2_1.Size = New System.Drawing.Size(35, 16)
        Me.optCQ2_1.TabIndex = 5
        Me.optCQ2_1.Text = "유"
        Me.optCQ2_1.UseVisualStyleBackColor = False
        '
        'LabelX113
        '
        Me.LabelX113.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX113.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX113.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX113.ForeColor = System.Drawing.Color.Blue
        Me.LabelX113.Location = New System.Drawing.Point(8, 162)
        Me.LabelX113.Name = "LabelX113"
        Me.LabelX113.Size = New System.Drawing.Size(278, 21)
        Me.LabelX113.TabIndex = 28
        Me.LabelX113.Text = " 2. 체온 > 38℃(다른 원인에 의한 것이 아닌) :"
        '
        'pnlCQ1
        '
        Me.pnlCQ1.Controls.Add(Me.optCQ1_0)
        Me.pnlCQ1.Controls.Add(Me.optCQ1_1)
        Me.pnlCQ1.Location = New System.Drawing.Point(8, 136)
        Me.pnlCQ1.Name = "pnlCQ1"
        Me.pnlCQ1.Size = New System.Drawing.Size(137, 20)
        Me.pnlCQ1.TabIndex = 27
        '
        'optCQ1_0
        '
        Me.optCQ1_0.AutoSize = True
        Me.optCQ1_0.BackColor = System.Drawing.Color.Transparent
        Me.optCQ1_0.Checked = True
        Me.optCQ1_0.Location = New System.Drawing.Point(99, 2)
        Me.optCQ1_0.Name = "optCQ1_0"
        Me.optCQ1_0.Size = New System.Drawing.Size(35, 16)
        Me.optCQ1_0.TabIndex = 6
        Me.optCQ1_0.TabStop = True
        Me.optCQ1_0.Text = "무"
        Me.optCQ1_0.UseVisualStyleBackColor = False
        '
        'optCQ1_1
        '
        Me.optCQ1_1.AutoSize = True
        Me.optCQ1_1.BackColor = System.Drawing.Color.Transparent
        Me.optCQ1_1.Location = New System.Drawing.Point(58, 2)
        Me.optCQ1_1.Name = "optCQ1_1"
        Me.optCQ1_1.Size = New System.Drawing.Size(35, 16)
        Me.optCQ1_1.TabIndex = 5
        Me.optCQ1_1.Text = "유"
        Me.optCQ1_1.UseVisualStyleBackColor = False
        '
        'LabelX112
        '
        Me.LabelX112.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX112.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX112.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX112.ForeColor = System.Drawing.Color.Blue
        Me.LabelX112.Location = New System.Drawing.Point(8, 111)
        Me.LabelX112.Name = "LabelX112"
        Me.LabelX112.Size = New System.Drawing.Size(504, 21)
        Me.LabelX112.TabIndex = 26
        Me.LabelX112.Text = " 1. 흉부방사선상 신규 또는 진행성 폐침윤(New or Progressive Infiltration) 등의" & _
    " 소견 :"
        '
        'LabelX111
        '
        Me.LabelX111.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX111.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX111.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX111.ForeColor = System.Drawing.Color.Blue
        Me.LabelX111.Location = New System.Drawing.Point(8, 8)
        Me.LabelX111.Name = "LabelX111"
        Me.LabelX111.Size = New System.Drawing.Size(568, 84)
        Me.LabelX111.TabIndex = 25
        Me.LabelX111.Text = " `폐렴`으로 청구할수 있는 폐렴의 진단기준은  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 다음 1의 소견이 있으면서 2~6의 항목 중" & _
    "에서 2가지 이상이 있는 경우로 한다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 " & _
    "                               - 다  음 -"
        Me.LabelX111.TextLineAlignment = System.Drawing.StringAlignment.Near
        '
        'btnErase
        '
        Me.btnErase.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnErase.BackColor = System.Drawing.Color.Transparent
        Me.btnErase.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnErase.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnErase.Location = New System.Drawing.Point(452, 540)
        Me.btnErase.Name = "btnErase"
        Me.btnErase.Size = New System.Drawing.Size(45, 44)
        Me.btnErase.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.btnErase.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0D0)
        Me.btnErase.SymbolSize = 13.0!
        Me.btnErase.TabIndex = 239
        Me.btnErase.Text = "지우기"
        Me.btnErase.Visible = False
        '
        '폐렴점검표
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.btnErase)
        Me.Controls.Add(Me.lblSign1)
        Me.Controls.Add(Me.picSign1)
        Me.Controls.Add(Me.txtCTester)
        Me.Controls.Add(Me.LabelX118)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.pnlCQ6)
        Me.Controls.Add(Me.LabelX117)
        Me.Controls.Add(Me.pnlCQ5)
        Me.Controls.Add(Me.LabelX116)
        Me.Controls.Add(Me.pnlCQ4)
        Me.Controls.Add(Me.LabelX115)
        Me.Controls.Add(Me.pnlCQ3)
        Me.Controls.Add(Me.LabelX114)
        Me.Controls.Add(Me.pnlCQ2)
        Me.Controls.Add(Me.LabelX113)
        Me.Controls.Add(Me.pnlCQ1)
        Me.Controls.Add(Me.LabelX112)
        Me.Controls.Add(Me.LabelX111)
        Me.Name = "폐렴점검표"
        Me.Size = New System.Drawing.Size(648, 652)
        CType(Me.picSign1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.pnlCQ6.ResumeLayout(False)
        Me.pnlCQ6.PerformLayout()
        Me.pnlCQ5.ResumeLayout(False)
        Me.pnlCQ5.PerformLayout()
        Me.pnlCQ4.ResumeLayout(False)
        Me.pnlCQ4.PerformLayout()
        Me.pnlCQ3.ResumeLayout(False)
        Me.pnlCQ3.PerformLayout()
        Me.pnlCQ2.ResumeLayout(False)
        Me.pnlCQ2.PerformLayout()
        Me.pnlCQ1.ResumeLayout(False)
        Me.pnlCQ1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSign1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents picSign1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtCTester As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX118 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents optCNurse As System.Windows.Forms.RadioButton
    Friend WithEvents optCDoctor As System.Windows.Forms.RadioButton
    Friend WithEvents pnlCQ6 As System.Windows.Forms.Panel
    Friend WithEvents optCQ6_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optCQ6_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX117 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlCQ5 As System.Windows.Forms.Panel
    Friend WithEvents optCQ5_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optCQ5_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX116 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlCQ4 As System.Windows.Forms.Panel
    Friend WithEvents optCQ4_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optCQ4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX115 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlCQ3 As System.Windows.Forms.Panel
    Friend WithEvents optCQ3_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optCQ3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX114 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlCQ2 As System.Windows.Forms.Panel
    Friend WithEvents optCQ2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optCQ2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX113 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlCQ1 As System.Windows.Forms.Panel
    Friend WithEvents optCQ1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optCQ1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX112 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX111 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnErase As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
