Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.ChecklistK1ItemD.AutoSize = True
        Me.ChecklistK1ItemD.BackColor = System.Drawing.Color.Transparent
        Me.ChecklistK1ItemD.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ChecklistK1ItemD.Location = New System.Drawing.Point(329, 279)
        Me.ChecklistK1ItemD.Name = "chkK1_d"
        Me.ChecklistK1ItemD.Size = New System.Drawing.Size(141, 17)
        Me.ChecklistK1ItemD.TabIndex = 8
        Me.ChecklistK1ItemD.Text = "d. 영양관련 루 관리"
        Me.ChecklistK1ItemD.UseVisualStyleBackColor = False
        '
        'LabelX17
        '
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX17.Location = New System.Drawing.Point(595, 300)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(19, 20)
        Me.LabelX17.TabIndex = 223
        Me.LabelX17.Text = "일"
        '
        'ChecklistK1ItemH
        '
        Me.ChecklistK1ItemH.AutoSize = True
        Me.ChecklistK1ItemH.BackColor = System.Drawing.Color.Transparent
        Me.ChecklistK1ItemH.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ChecklistK1ItemH.Location = New System.Drawing.Point(355, 325)
        Me.ChecklistK1ItemH.Name = "chkK1_h"
        Me.ChecklistK1ItemH.Size = New System.Drawing.Size(137, 17)
        Me.ChecklistK1ItemH.TabIndex = 14
        Me.ChecklistK1ItemH.Text = "h. 기관절개관 관리"
        Me.ChecklistK1ItemH.UseVisualStyleBackColor = False
        '
        'ChecklistK1ItemG
        '
        Me.ChecklistK1ItemG.AutoSize = True
        Me.ChecklistK1ItemG.BackColor = System.Drawing.Color.Transparent
        Me.ChecklistK1ItemG.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ChecklistK1ItemG.Location = New System.Drawing.Point(208, 325)
        Me.ChecklistK1ItemG.Name = "chkK1_g"
        Me.ChecklistK1ItemG.Size = New System.Drawing.Size(68, 17)
        Me.ChecklistK1ItemG.TabIndex = 13
        Me.ChecklistK1ItemG.Text = "g. 흡인"
        Me.ChecklistK1ItemG.UseVisualStyleBackColor = False
        '
        'ChecklistK1ItemF
        '
        Me.ChecklistK1ItemF.AutoSize = True
        Me.ChecklistK1ItemF.BackColor = System.Drawing.Color.Transparent
        Me.ChecklistK1ItemF.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ChecklistK1ItemF.Location = New System.Drawing.Point(35, 325)
        Me.ChecklistK1ItemF.Name = "chkK1_f"
        Me.ChecklistK1ItemF.Size = New System.Drawing.Size(162, 17)
        Me.ChecklistK1ItemF.TabIndex = 12
        Me.ChecklistK1ItemF.Text = "f. 하기도 증기흡입 치료"
        Me.ChecklistK1ItemF.UseVisualStyleBackColor = False
        '
        'CheckK1_k
        '
        Me.CheckK1_k.AutoSize = True
        Me.CheckK1_k.BackColor = System.Drawing.Color.Transparent
        Me.CheckK1_k.Checked = True
        Me.CheckK1_k.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckK1_k.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CheckK1_k.Location = New System.Drawing.Point(208, 371)
        Me.CheckK1_k.Name = "chkK1_k"
        Me.CheckK1_k.Size = New System.Drawing.Size(122, 17)
        Me.CheckK1_k.TabIndex = 20
        Me.CheckK1_k.Text = "k. 해당사항 없음"
        Me.CheckK1_k.UseVisualStyleBackColor = False
        '
        'LabelX109
        '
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
        'Flyout1
        '
        Me.Flyout1.DropShadow = False
        Me.Flyout1.Parent = Me
        '
        '환자평가표092
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabPatient)
        Me.Name = "환자평가표092"
        Me.Size = New System.Drawing.Size(904, 800)
        CType(Me.tabPatient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPatient.ResumeLayout(False)
        Me.pnlMain_DE.ResumeLayout(False)
        Me.pnlMain_DE.PerformLayout()
        CType(Me.E3gPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.E3gPanel.ResumeLayout(False)
        Me.E3gPanel.PerformLayout()
        CType(Me.E3g102DateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3g101DateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3g92DateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3g91DateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3g82DateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3g81DateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3g72DateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3g71DateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3g62DateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3g61DateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3g52DateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3g51DateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpiryDateInput4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpiryDateInput4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateInput3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateInput3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3g22DateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3g21DateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3g12DateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateInput1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        Me.StackPanel1.PerformLayout()
        CType(Me.E4bIntegerInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlD11.ResumeLayout(False)
        Me.pnlD11.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.SpreadD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprD_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain_A.ResumeLayout(False)
        Me.pnlMain_A.PerformLayout()
        Me.pnlA10.ResumeLayout(False)
        Me.pnlA10.PerformLayout()
        Me.A10dPanel.ResumeLayout(False)
        Me.A10dPanel.PerformLayout()
        Me.A10cPanel.ResumeLayout(False)
        Me.A10cPanel.PerformLayout()
        Me.pnlA10b.ResumeLayout(False)
        Me.pnlA10b.PerformLayout()
        Me.pnlA10a.ResumeLayout(False)
        Me.pnlA10a.PerformLayout()
        Me.pnlA14.ResumeLayout(False)
        Me.pnlA14.PerformLayout()
        Me.pnlA14g.ResumeLayout(False)
        Me.pnlA14g.PerformLayout()
        Me.pnlA14f.ResumeLayout(False)
        Me.pnlA14f.PerformLayout()
        Me.pnlA14e.ResumeLayout(False)
        Me.pnlA14e.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.pnlA14d.ResumeLayout(False)
        Me.pnlA14d.PerformLayout()
        Me.pnlA14c.ResumeLayout(False)
        Me.pnlA14c.PerformLayout()
        Me.pnlA14b.ResumeLayout(False)
        Me.pnlA14b.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.SectionA13Panel.ResumeLayout(False)
        Me.SectionA13Panel.PerformLayout()
        Me.pnlA12b.ResumeLayout(False)
        Me.pnlA12b.PerformLayout()
        CType(Me.picDoctorSign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionA11Panel.ResumeLayout(False)
        Me.SectionA11Panel.PerformLayout()
        Me.SectionA12aPanel.ResumeLayout(False)
        Me.SectionA12aPanel.PerformLayout()
        Me.SectionA8Panel.ResumeLayout(False)
        Me.SectionA8Panel.PerformLayout()
        Me.SectionA7Panel.ResumeLayout(False)
        Me.SectionA7Panel.PerformLayout()
        Me.A5Panel.ResumeLayout(False)
        Me.A5Panel.PerformLayout()
        CType(Me.picNurseSign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain_FG.ResumeLayout(False)
        Me.pnlMain_FG.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.G1aIntegerInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.G2c2Panel.ResumeLayout(False)
        Me.G2c2Panel.PerformLayout()
        Me.G2c1Panel.ResumeLayout(False)
        Me.G2c1Panel.PerformLayout()
        Me.pnlF1a1a.ResumeLayout(False)
        Me.pnlF1a1a.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.pnlF1a2a.ResumeLayout(False)
        Me.pnlF1a2a.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.pnlG1a_2.ResumeLayout(False)
        Me.pnlG1a_2.PerformLayout()
        CType(Me.SectionF1DateInput2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain_HI.ResumeLayout(False)
        Me.pnlMain_HI.PerformLayout()
        Me.pnlI5e.ResumeLayout(False)
        Me.pnlI5e.PerformLayout()
        CType(Me.H3bInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Group2aPanel.ResumeLayout(False)
        Me.Group2aPanel.PerformLayout()
        CType(Me.SpreadI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprI1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H21bDateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtiI2b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlI5d.ResumeLayout(False)
        Me.pnlI5d.PerformLayout()
        Me.pnlH4b.ResumeLayout(False)
        Me.pnlH4b.PerformLayout()
        Me.pnlH4a.ResumeLayout(False)
        Me.pnlH4a.PerformLayout()
        Me.Group1Panel.ResumeLayout(False)
        Me.Group1Panel.PerformLayout()
        Me.pnlH3b.ResumeLayout(False)
        Me.pnlH3b.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Group3aPanel.ResumeLayout(False)
        Me.Group3aPanel.PerformLayout()
        Me.Group22Panel.ResumeLayout(False)
        Me.Group22Panel.PerformLayout()
        CType(Me.H23bDateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.pnlMain_BC.ResumeLayout(False)
        Me.pnlMain_BC.PerformLayout()
        Me.pnlC3.ResumeLayout(False)
        Me.pnlC3.PerformLayout()
        Me.pnlC2.ResumeLayout(False)
        Me.pnlC2.PerformLayout()
        Me.SectionB2Panel.ResumeLayout(False)
        Me.SectionB2Panel.PerformLayout()
        Me.SectionB1Panel.ResumeLayout(False)
        Me.SectionB1Panel.PerformLayout()
        CType(Me.dtiC7d_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtiC7b_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtiC6b_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpreadC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprC5_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlC1.ResumeLayout(False)
        Me.pnlC1.PerformLayout()
        Me.pnlC7c.ResumeLayout(False)
        Me.pnlC7c.PerformLayout()
        Me.pnlC4.ResumeLayout(False)
        Me.pnlC4.PerformLayout()
        Me.pnlC6.ResumeLayout(False)
        Me.pnlC6.PerformLayout()
        Me.pnlC7a.ResumeLayout(False)
        Me.pnlC7a.PerformLayout()
        Me.pnlMain_JK.ResumeLayout(False)
        Me.pnlMain_JK.PerformLayout()
        CType(Me.K1aIntegerInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlJ1.ResumeLayout(False)
        Me.pnlJ1.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.K1iSub2Panel.ResumeLayout(False)
        Me.K1iSub2Panel.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.K1iSub1Panel.ResumeLayout(False)
        Me.K1iSub1Panel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


End Class
End Namespace
