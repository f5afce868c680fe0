Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 체내출혈점검표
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
        Me.lblSign2 = New DevComponents.DotNetBar.LabelX()
        Me.picSign = New System.Windows.Forms.PictureBox()
        Me.txtETester = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX128 = New DevComponents.DotNetBar.LabelX()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.optENurse = New System.Windows.Forms.RadioButton()
        Me.optEDoctor = New System.Windows.Forms.RadioButton()
        Me.LabelX125 = New DevComponents.DotNetBar.LabelX()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.optE3_0 = New System.Windows.Forms.RadioButton()
        Me.optE3_1 = New System.Windows.Forms.RadioButton()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.optE2_0 = New System.Windows.Forms.RadioButton()
        Me.optE2_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX122 = New DevComponents.DotNetBar.LabelX()
        Me.Item1Panel = New System.Windows.Forms.Panel()
        Me.optE1_0 = New System.Windows.Forms.RadioButton()
        Me.optE1_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX121 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX120 = New DevComponents.DotNetBar.LabelX()
        Me.btnErase = New DevComponents.DotNetBar.ButtonX()
        CType(Me.picSign, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Item1Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSign2
        '
        Me.lblSign2.BackColor = System.Drawing.Color.Transparent
        Me.lblSign2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSign2.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSign2.ForeColor = System.Drawing.Color.Blue
        Me.lblSign2.Location = New System.Drawing.Point(382, 382)
        Me.lblSign2.Name = "lblSign2"
        Me.lblSign2.Size = New System.Drawing.Size(77, 21)
        Me.lblSign2.TabIndex = 63
        Me.lblSign2.Text = "평가자 사인"
        Me.lblSign2.TextAlignment = System.Drawing.StringAlignment.Far
        Me.lblSign2.Visible = False
        '
        'picSign
        '
        Me.picSign.BackColor = System.Drawing.Color.White
        Me.picSign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSign.Location = New System.Drawing.Point(465, 383)
        Me.picSign.Name = "picSign"
        Me.picSign.Size = New System.Drawing.Size(95, 95)
        Me.picSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSign.TabIndex = 62
        Me.picSign.TabStop = False
        Me.picSign.Visible = False
        '
        'txtETester
        '
        Me.txtETester.Border.Class = "TextBoxBorder"
        Me.txtETester.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtETester.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtETester.Location = New System.Drawing.Point(465, 356)
        Me.txtETester.Name = "txtETester"
        Me.txtETester.PreventEnterBeep = True
        Me.txtETester.Size = New System.Drawing.Size(95, 21)
        Me.txtETester.TabIndex = 61
        '
        'LabelX128
        '
        Me.LabelX128.BackColor = System.Drawing.Color.Transparent
        Me.LabelX128.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX128.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX128.ForeColor = System.Drawing.Color.Blue
        Me.LabelX128.Location = New System.Drawing.Point(404, 356)
        Me.LabelX128.Name = "LabelX128"
        Me.LabelX128.Size = New System.Drawing.Size(55, 21)
        Me.LabelX128.TabIndex = 60
        Me.LabelX128.Text = "평가자 :"
        Me.LabelX128.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.optENurse)
        Me.Panel15.Controls.Add(Me.optEDoctor)
        Me.Panel15.Location = New System.Drawing.Point(258, 356)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(137, 20)
        Me.Panel15.TabIndex = 59
        '
        'optENurse
        '
        Me.optENurse.AutoSize = True
        Me.optENurse.BackColor = System.Drawing.Color.Transparent
        Me.optENurse.Checked = True
        Me.optENurse.Location = New System.Drawing.Point(72, 2)
        Me.optENurse.Name = "optENurse"
        Me.optENurse.Size = New System.Drawing.Size(59, 16)
        Me.optENurse.TabIndex = 6
        Me.optENurse.TabStop = True
        Me.optENurse.Text = "간호사"
        Me.optENurse.UseVisualStyleBackColor = False
        '
        'optEDoctor
        '
        Me.optEDoctor.AutoSize = True
        Me.optEDoctor.BackColor = System.Drawing.Color.Transparent
        Me.optEDoctor.Location = New System.Drawing.Point(3, 2)
        Me.optEDoctor.Name = "optEDoctor"
        Me.optEDoctor.Size = New System.Drawing.Size(47, 16)
        Me.optEDoctor.TabIndex = 5
        Me.optEDoctor.Text = "의사"
        Me.optEDoctor.UseVisualStyleBackColor = False
        '
        'LabelX125
        '
        Me.LabelX125.AutoSize = True
        Me.LabelX125.BackColor = System.Drawing.Color.Transparent
        Me.LabelX125.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX125.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX125.ForeColor = System.Drawing.Color.Blue
        Me.LabelX125.Location = New System.Drawing.Point(36, 287)
        Me.LabelX125.Name = "LabelX125"
        Me.LabelX125.Size = New System.Drawing.Size(191, 18)
        Me.LabelX125.TabIndex = 55
        Me.LabelX125.Text = "3. 지혈을  위한 수술 (시술 포함)"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.optE3_0)
        Me.Panel12.Controls.Add(Me.optE3_1)
        Me.Panel12.Location = New System.Drawing.Point(322, 285)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(137, 20)
        Me.Panel12.TabIndex = 54
        '
        'optE3_0
        '
        Me.optE3_0.AutoSize = True
        Me.optE3_0.BackColor = System.Drawing.Color.Transparent
        Me.optE3_0.Checked = True
        Me.optE3_0.Location = New System.Drawing.Point(99, 2)
        Me.optE3_0.Name = "optE3_0"
        Me.optE3_0.Size = New System.Drawing.Size(35, 16)
        Me.optE3_0.TabIndex = 6
        Me.optE3_0.TabStop = True
        Me.optE3_0.Text = "무"
        Me.optE3_0.UseVisualStyleBackColor = False
        '
        'optE3_1
        '
        Me.optE3_1.AutoSize = True
        Me.optE3_1.BackColor = System.Drawing.Color.Transparent
        Me.optE3_1.Location = New System.Drawing.Point(58, 2)
        Me.optE3_1.Name = "optE3_1"
        Me.optE3_1.Size = New System.Drawing.Size(35, 16)
        Me.optE3_1.TabIndex = 5
        Me.optE3_1.Text = "유"
        Me.optE3_1.UseVisualStyleBackColor = False
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.optE2_0)
        Me.Panel11.Controls.Add(Me.optE2_1)
        Me.Panel11.Location = New System.Drawing.Point(322, 240)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(137, 20)
        Me.Panel11.TabIndex = 52
        '
        'optE2_0
        '
        Me.optE2_0.AutoSize = True
        Me.optE2_0.BackColor = System.Drawing.Color.Transparent
        Me.optE2_0.Checked = True
        Me.optE2_0.Location = New System.Drawing.Point(99, 2)
        Me.optE2_0.Name = "optE2_0"
        Me.optE2_0.Size = New System.Drawing.Size(35, 16)
        Me.optE2_0.TabIndex = 6
        Me.optE2_0.TabStop = True
        Me.optE2_0.Text = "무"
        Me.optE2_0.UseVisualStyleBackColor = False
        '
        'optE2_1
        '
        Me.optE2_1.AutoSize = True
        Me.optE2_1.BackColor = System.Drawing.Color.Transparent
        Me.optE2_1.Location = New System.Drawing.Point(58, 2)
        Me.optE2_1.Name = "optE2_1"
        Me.optE2_1.Size = New System.Drawing.Size(35, 16)
        Me.optE2_1.TabIndex = 5
        Me.optE2_1.Text = "유"
        Me.optE2_1.UseVisualStyleBackColor = False
        '
        'LabelX122
        '
        Me.LabelX122.AutoSize = True
        Me.LabelX122.BackColor = System.Drawing.Color.Transparent
        Me.LabelX122.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX122.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX122.ForeColor = System.Drawing.Color.Blue
        Me.LabelX122.Location = New System.Drawing.Point(36, 243)
        Me.LabelX122.Name = "LabelX122"
        Me.LabelX122.Size = New System.Drawing.Size(178, 18)
        Me.LabelX122.TabIndex = 50
        Me.LabelX122.Text = "2. 지혈을  위한 처치 (수혈 등)"
        '
        'Item1Panel
        '
        Me.Item1Panel.Controls.Add(Me.optE1_0)
        Me.Item1Panel.Controls.Add(Me.optE1_1)
        Me.Item1Panel.Location = New System.Drawing.Point(322, 136)
        Me.Item1Panel.Name = "Item1Panel"
        Me.Item1Panel.Size = New System.Drawing.Size(137, 20)
        Me.Item1Panel.TabIndex = 49
        '
        'optE1_0
        '
        Me.optE1_0.AutoSize = True
        Me.optE1_0.BackColor = System.Drawing.Color.Transparent
        Me.optE1_0.Checked = True
        Me.optE1_0.Location = New System.Drawing.Point(99, 2)
        Me.optE1_0.Name = "optE1_0"
        Me.optE1_0.Size = New System.Drawing.Size(35, 16)
        Me.optE1_0.TabIndex = 6
        Me.optE1_0.TabStop = True
        Me.optE1_0.Text = "무"
        Me.optE1_0.UseVisualStyleBackColor = False
        '
        'optE1_1
        '
        Me.optE1_1.AutoSize = True
        Me.optE1_1.BackColor = System.Drawing.Color.Transparent
        Me.optE1_1.Location = New System.Drawing.Point(58, 2)
        Me.optE1_1.Name = "optE1_1"
        Me.optE1_1.Size = New System.Drawing.Size(35, 16)
        Me.optE1_1.TabIndex = 5
        Me.optE1_1.Text = "유"
        Me.optE1_1.UseVisualStyleBackColor = False
        '
        'LabelX121
        '
        Me.LabelX121.AutoSize = True
        Me.LabelX121.BackColor = System.Drawing.Color.Transparent
        Me.LabelX121.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX121.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX121.ForeColor = System.Drawing.Color.Blue
        Me.LabelX121.Location = New System.Drawing.Point(36, 139)
        Me.LabelX121.Name = "LabelX121"
        Me.LabelX121.Size = New System.Drawing.Size(297, 87)
        Me.LabelX121.TabIndex = 48
        Me.LabelX121.Text = "1. 임상적으로 문제가 되는 체내출혈 소견" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 (1) 기관지 출혈 (객혈 등)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 (2) " &
    "위.장관계 출혈 (토혈 또는 혈변 등)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 (3) 비뇨.생식기계 출혈 (혈뇨 등)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 (4) 기타부위 출혈 (경미한 출혈 제외)"
        '
        'LabelX120
        '
        Me.LabelX120.BackColor = System.Drawing.Color.Transparent
        Me.LabelX120.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX120.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX120.ForeColor = System.Drawing.Color.Blue
        Me.LabelX120.Location = New System.Drawing.Point(31, 36)
        Me.LabelX120.Name = "LabelX120"
        Me.LabelX120.Size = New System.Drawing.Size(568, 97)
        Me.LabelX120.TabIndex = 47
        Me.LabelX120.Text = "'체내출혈'로 청구할 수 있는 기준은 다음 1의 소견이 있으면서 2 또는 3을 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 시행한 경우로 한다." &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "                                              - 다 음 -"
        Me.LabelX120.TextLineAlignment = System.Drawing.StringAlignment.Near
        '
        'btnErase
        '
        Me.btnErase.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnErase.BackColor = System.Drawing.Color.Transparent
        Me.btnErase.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnErase.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnErase.Location = New System.Drawing.Point(414, 434)
        Me.btnErase.Name = "btnErase"
        Me.btnErase.Size = New System.Drawing.Size(45, 44)
        Me.btnErase.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnErase.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0D0)
        Me.btnErase.SymbolSize = 13.0!
        Me.btnErase.TabIndex = 240
        Me.btnErase.Text = "지우기"
        Me.btnErase.Visible = False
        '
        '체내출혈점검표
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.btnErase)
        Me.Controls.Add(Me.lblSign2)
        Me.Controls.Add(Me.picSign)
        Me.Controls.Add(Me.txtETester)
        Me.Controls.Add(Me.LabelX128)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.LabelX125)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.LabelX122)
        Me.Controls.Add(Me.Item1Panel)
        Me.Controls.Add(Me.LabelX121)
        Me.Controls.Add(Me.LabelX120)
        Me.Name = "체내출혈점검표"
        Me.Size = New System.Drawing.Size(707, 665)
        CType(Me.picSign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Item1Panel.ResumeLayout(False)
        Me.Item1Panel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSign2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents picSign As System.Windows.Forms.PictureBox
    Friend WithEvents txtETester As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX128 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents optENurse As System.Windows.Forms.RadioButton
    Friend WithEvents optEDoctor As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX125 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents optE3_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optE3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents optE2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optE2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX122 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Item1Panel As System.Windows.Forms.Panel
    Friend WithEvents optE1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optE1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX121 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX120 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnErase As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
